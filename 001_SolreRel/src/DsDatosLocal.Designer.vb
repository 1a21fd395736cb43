Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DsDatosLocal"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DsDatosLocal
    Inherits Global.System.Data.DataSet
    
    Private tableFacturasNotas As FacturasNotasDataTable

    Private tableProductosFactAnt As ProductosFactAntDataTable

    Private tableFormasPagoV2 As FormasPagoV2DataTable

    Private tableCostoExistencias As CostoExistenciasDataTable

    Private tableCostoExistenCodBarra As CostoExistenCodBarraDataTable

    Private tableFormaPagoDet As FormaPagoDetDataTable

    Private tableTransaccionesCredito As TransaccionesCreditoDataTable

    Private tableProductosComV2 As ProductosComV2DataTable

    Private tableProductosPorFactura As ProductosPorFacturaDataTable

    Private tableCierreSimplit As CierreSimplitDataTable

    Private tableTransaccionesCreditoSeguros As TransaccionesCreditoSegurosDataTable

    Private tableFacturasNotasPropina As FacturasNotasPropinaDataTable

    Private tableListadoCxC As ListadoCxCDataTable

    Private tableListadoCxCSeguros As ListadoCxCSegurosDataTable

    Private tableListadoCxP As ListadoCxPDataTable

    Private tableProd_Sin_Mov As Prod_Sin_MovDataTable

    Private tableInforme_Productos_Normal As Informe_Productos_NormalDataTable

    Private tableSAFACT As SAFACTDataTable

    Private tableFichas As FichasDataTable

    Private tableFACNOTSIMPLIT As FACNOTSIMPLITDataTable

    Private tableAuditoria As AuditoriaDataTable

    Private tableListaUnificada As ListaUnificadaDataTable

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
            If (Not (ds.Tables("FacturasNotas")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasDataTable(ds.Tables("FacturasNotas")))
            End If
            If (Not (ds.Tables("ProductosFactAnt")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFactAntDataTable(ds.Tables("ProductosFactAnt")))
            End If
            If (Not (ds.Tables("FormasPagoV2")) Is Nothing) Then
                MyBase.Tables.Add(New FormasPagoV2DataTable(ds.Tables("FormasPagoV2")))
            End If
            If (Not (ds.Tables("CostoExistencias")) Is Nothing) Then
                MyBase.Tables.Add(New CostoExistenciasDataTable(ds.Tables("CostoExistencias")))
            End If
            If (Not (ds.Tables("CostoExistenCodBarra")) Is Nothing) Then
                MyBase.Tables.Add(New CostoExistenCodBarraDataTable(ds.Tables("CostoExistenCodBarra")))
            End If
            If (Not (ds.Tables("FormaPagoDet")) Is Nothing) Then
                MyBase.Tables.Add(New FormaPagoDetDataTable(ds.Tables("FormaPagoDet")))
            End If
            If (Not (ds.Tables("TransaccionesCredito")) Is Nothing) Then
                MyBase.Tables.Add(New TransaccionesCreditoDataTable(ds.Tables("TransaccionesCredito")))
            End If
            If (Not (ds.Tables("ProductosComV2")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosComV2DataTable(ds.Tables("ProductosComV2")))
            End If
            If (Not (ds.Tables("ProductosPorFactura")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosPorFacturaDataTable(ds.Tables("ProductosPorFactura")))
            End If
            If (Not (ds.Tables("CierreSimplit")) Is Nothing) Then
                MyBase.Tables.Add(New CierreSimplitDataTable(ds.Tables("CierreSimplit")))
            End If
            If (Not (ds.Tables("TransaccionesCreditoSeguros")) Is Nothing) Then
                MyBase.Tables.Add(New TransaccionesCreditoSegurosDataTable(ds.Tables("TransaccionesCreditoSeguros")))
            End If
            If (Not (ds.Tables("FacturasNotasPropina")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasPropinaDataTable(ds.Tables("FacturasNotasPropina")))
            End If
            If (Not (ds.Tables("ListadoCxC")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoCxCDataTable(ds.Tables("ListadoCxC")))
            End If
            If (Not (ds.Tables("ListadoCxCSeguros")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoCxCSegurosDataTable(ds.Tables("ListadoCxCSeguros")))
            End If
            If (Not (ds.Tables("ListadoCxP")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoCxPDataTable(ds.Tables("ListadoCxP")))
            End If
            If (Not (ds.Tables("Prod_Sin_Mov")) Is Nothing) Then
                MyBase.Tables.Add(New Prod_Sin_MovDataTable(ds.Tables("Prod_Sin_Mov")))
            End If
            If (Not (ds.Tables("Informe_Productos_Normal")) Is Nothing) Then
                MyBase.Tables.Add(New Informe_Productos_NormalDataTable(ds.Tables("Informe_Productos_Normal")))
            End If
            If (Not (ds.Tables("SAFACT")) Is Nothing) Then
                MyBase.Tables.Add(New SAFACTDataTable(ds.Tables("SAFACT")))
            End If
            If (Not (ds.Tables("Fichas")) Is Nothing) Then
                MyBase.Tables.Add(New FichasDataTable(ds.Tables("Fichas")))
            End If
            If (Not (ds.Tables("FACNOTSIMPLIT")) Is Nothing) Then
                MyBase.Tables.Add(New FACNOTSIMPLITDataTable(ds.Tables("FACNOTSIMPLIT")))
            End If
            If (Not (ds.Tables("Auditoria")) Is Nothing) Then
                MyBase.Tables.Add(New AuditoriaDataTable(ds.Tables("Auditoria")))
            End If
            If (Not (ds.Tables("ListaUnificada")) Is Nothing) Then
                MyBase.Tables.Add(New ListaUnificadaDataTable(ds.Tables("ListaUnificada")))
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
    Public ReadOnly Property FacturasNotas() As FacturasNotasDataTable
        Get
            Return Me.tableFacturasNotas
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosFactAnt() As ProductosFactAntDataTable
        Get
            Return Me.tableProductosFactAnt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormasPagoV2() As FormasPagoV2DataTable
        Get
            Return Me.tableFormasPagoV2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CostoExistencias() As CostoExistenciasDataTable
        Get
            Return Me.tableCostoExistencias
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CostoExistenCodBarra() As CostoExistenCodBarraDataTable
        Get
            Return Me.tableCostoExistenCodBarra
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FormaPagoDet() As FormaPagoDetDataTable
        Get
            Return Me.tableFormaPagoDet
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TransaccionesCredito() As TransaccionesCreditoDataTable
        Get
            Return Me.tableTransaccionesCredito
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosComV2() As ProductosComV2DataTable
        Get
            Return Me.tableProductosComV2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProductosPorFactura() As ProductosPorFacturaDataTable
        Get
            Return Me.tableProductosPorFactura
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CierreSimplit() As CierreSimplitDataTable
        Get
            Return Me.tableCierreSimplit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TransaccionesCreditoSeguros() As TransaccionesCreditoSegurosDataTable
        Get
            Return Me.tableTransaccionesCreditoSeguros
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FacturasNotasPropina() As FacturasNotasPropinaDataTable
        Get
            Return Me.tableFacturasNotasPropina
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListadoCxC() As ListadoCxCDataTable
        Get
            Return Me.tableListadoCxC
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListadoCxCSeguros() As ListadoCxCSegurosDataTable
        Get
            Return Me.tableListadoCxCSeguros
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListadoCxP() As ListadoCxPDataTable
        Get
            Return Me.tableListadoCxP
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Prod_Sin_Mov() As Prod_Sin_MovDataTable
        Get
            Return Me.tableProd_Sin_Mov
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Informe_Productos_Normal() As Informe_Productos_NormalDataTable
        Get
            Return Me.tableInforme_Productos_Normal
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SAFACT() As SAFACTDataTable
        Get
            Return Me.tableSAFACT
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Fichas() As FichasDataTable
        Get
            Return Me.tableFichas
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FACNOTSIMPLIT() As FACNOTSIMPLITDataTable
        Get
            Return Me.tableFACNOTSIMPLIT
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Auditoria() As AuditoriaDataTable
        Get
            Return Me.tableAuditoria
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ListaUnificada() As ListaUnificadaDataTable
        Get
            Return Me.tableListaUnificada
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
        Dim cln As DsDatosLocal = CType(MyBase.Clone,DsDatosLocal)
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
            If (Not (ds.Tables("FacturasNotas")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasDataTable(ds.Tables("FacturasNotas")))
            End If
            If (Not (ds.Tables("ProductosFactAnt")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosFactAntDataTable(ds.Tables("ProductosFactAnt")))
            End If
            If (Not (ds.Tables("FormasPagoV2")) Is Nothing) Then
                MyBase.Tables.Add(New FormasPagoV2DataTable(ds.Tables("FormasPagoV2")))
            End If
            If (Not (ds.Tables("CostoExistencias")) Is Nothing) Then
                MyBase.Tables.Add(New CostoExistenciasDataTable(ds.Tables("CostoExistencias")))
            End If
            If (Not (ds.Tables("CostoExistenCodBarra")) Is Nothing) Then
                MyBase.Tables.Add(New CostoExistenCodBarraDataTable(ds.Tables("CostoExistenCodBarra")))
            End If
            If (Not (ds.Tables("FormaPagoDet")) Is Nothing) Then
                MyBase.Tables.Add(New FormaPagoDetDataTable(ds.Tables("FormaPagoDet")))
            End If
            If (Not (ds.Tables("TransaccionesCredito")) Is Nothing) Then
                MyBase.Tables.Add(New TransaccionesCreditoDataTable(ds.Tables("TransaccionesCredito")))
            End If
            If (Not (ds.Tables("ProductosComV2")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosComV2DataTable(ds.Tables("ProductosComV2")))
            End If
            If (Not (ds.Tables("ProductosPorFactura")) Is Nothing) Then
                MyBase.Tables.Add(New ProductosPorFacturaDataTable(ds.Tables("ProductosPorFactura")))
            End If
            If (Not (ds.Tables("CierreSimplit")) Is Nothing) Then
                MyBase.Tables.Add(New CierreSimplitDataTable(ds.Tables("CierreSimplit")))
            End If
            If (Not (ds.Tables("TransaccionesCreditoSeguros")) Is Nothing) Then
                MyBase.Tables.Add(New TransaccionesCreditoSegurosDataTable(ds.Tables("TransaccionesCreditoSeguros")))
            End If
            If (Not (ds.Tables("FacturasNotasPropina")) Is Nothing) Then
                MyBase.Tables.Add(New FacturasNotasPropinaDataTable(ds.Tables("FacturasNotasPropina")))
            End If
            If (Not (ds.Tables("ListadoCxC")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoCxCDataTable(ds.Tables("ListadoCxC")))
            End If
            If (Not (ds.Tables("ListadoCxCSeguros")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoCxCSegurosDataTable(ds.Tables("ListadoCxCSeguros")))
            End If
            If (Not (ds.Tables("ListadoCxP")) Is Nothing) Then
                MyBase.Tables.Add(New ListadoCxPDataTable(ds.Tables("ListadoCxP")))
            End If
            If (Not (ds.Tables("Prod_Sin_Mov")) Is Nothing) Then
                MyBase.Tables.Add(New Prod_Sin_MovDataTable(ds.Tables("Prod_Sin_Mov")))
            End If
            If (Not (ds.Tables("Informe_Productos_Normal")) Is Nothing) Then
                MyBase.Tables.Add(New Informe_Productos_NormalDataTable(ds.Tables("Informe_Productos_Normal")))
            End If
            If (Not (ds.Tables("SAFACT")) Is Nothing) Then
                MyBase.Tables.Add(New SAFACTDataTable(ds.Tables("SAFACT")))
            End If
            If (Not (ds.Tables("Fichas")) Is Nothing) Then
                MyBase.Tables.Add(New FichasDataTable(ds.Tables("Fichas")))
            End If
            If (Not (ds.Tables("FACNOTSIMPLIT")) Is Nothing) Then
                MyBase.Tables.Add(New FACNOTSIMPLITDataTable(ds.Tables("FACNOTSIMPLIT")))
            End If
            If (Not (ds.Tables("Auditoria")) Is Nothing) Then
                MyBase.Tables.Add(New AuditoriaDataTable(ds.Tables("Auditoria")))
            End If
            If (Not (ds.Tables("ListaUnificada")) Is Nothing) Then
                MyBase.Tables.Add(New ListaUnificadaDataTable(ds.Tables("ListaUnificada")))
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
