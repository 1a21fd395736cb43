Option Strict Off
Option Explicit On

Partial Public Class DsDatos
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LibroIvaDataTable
        Inherits Global.System.Data.TypedTableBase(Of LibroIvaRow)
        
        Private columnTipoReg As Global.System.Data.DataColumn
        
        Private columnCodSucu As Global.System.Data.DataColumn
        
        Private columnTipo As Global.System.Data.DataColumn
        
        Private columnFechaEmision As Global.System.Data.DataColumn
        
        Private columnFechaFactura As Global.System.Data.DataColumn
        
        Private columnFechaT As Global.System.Data.DataColumn
        
        Private columnRifCliente As Global.System.Data.DataColumn
        
        Private columnNroImprFiscal As Global.System.Data.DataColumn
        
        Private columnNumeroZ As Global.System.Data.DataColumn
        
        Private columnNroFacturaFiscal As Global.System.Data.DataColumn
        
        Private columnNombre As Global.System.Data.DataColumn
        
        Private columnCodCliente As Global.System.Data.DataColumn
        
        Private columnTipoCliente As Global.System.Data.DataColumn
        
        Private columnDescrTipoClie As Global.System.Data.DataColumn
        
        Private columnCodOper As Global.System.Data.DataColumn
        
        Private columnTIPODOC As Global.System.Data.DataColumn
        
        Private columnNumeroDOC As Global.System.Data.DataColumn
        
        Private columnFactAfectada As Global.System.Data.DataColumn
        
        Private columnNroCtrol As Global.System.Data.DataColumn
        
        Private columnTOTALVENTAS As Global.System.Data.DataColumn
        
        Private columnTOTALVENTASCONIVA As Global.System.Data.DataColumn
        
        Private columnMtoExento As Global.System.Data.DataColumn
        
        Private columnTotalGravable_Contribuye As Global.System.Data.DataColumn
        
        Private columnTotalIVAContribuye As Global.System.Data.DataColumn
        
        Private columnTotalGravable_NoContribuye As Global.System.Data.DataColumn
        
        Private columnTotalIVANoContribuye As Global.System.Data.DataColumn
        
        Private columnMtoGravable_ContribuyeIGTF As Global.System.Data.DataColumn
        
        Private columnMontoIVA_ContribuyeIGTF As Global.System.Data.DataColumn
        
        Private columnAlicuota_ContribuyeIGTF As Global.System.Data.DataColumn
        
        Private columnMtoGravable_NoContribuyeIGTF As Global.System.Data.DataColumn
        
        Private columnMontoIVA_NoContribuyeIGTF As Global.System.Data.DataColumn
        
        Private columnAlicuota_NoContribuyeIGTF As Global.System.Data.DataColumn
        
        Private columnMtoGravable_ContribuyeIVA As Global.System.Data.DataColumn
        
        Private columnMontoIVA_ContribuyeIVA As Global.System.Data.DataColumn
        
        Private columnAlicuota_ContribuyeIVA As Global.System.Data.DataColumn
        
        Private columnMtoGravable_NoContribuyeIVA As Global.System.Data.DataColumn
        
        Private columnMontoIVA_NoContribuyeIVA As Global.System.Data.DataColumn
        
        Private columnAlicuota_NoContribuyeIVA As Global.System.Data.DataColumn
        
        Private columnRetencionIVA As Global.System.Data.DataColumn
        
        Private columnDifRetencion As Global.System.Data.DataColumn
        
        Private columnPorctReten As Global.System.Data.DataColumn
        
        Private columnNroRetencion As Global.System.Data.DataColumn
        
        Private columnFechaRetencion As Global.System.Data.DataColumn
        
        Private columnNroUnico As Global.System.Data.DataColumn
        
        Private columnDBZ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LibroIva"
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
        Public ReadOnly Property TipoRegColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoReg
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FechaEmisionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaEmision
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FechaFacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FechaTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RifClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRifCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NroImprFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroImprFiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NroFacturaFiscalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroFacturaFiscal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NombreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNombre
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property CodClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCodCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TipoClienteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTipoCliente
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescrTipoClieColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrTipoClie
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
        Public ReadOnly Property TIPODOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTIPODOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NumeroDOCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroDOC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FactAfectadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactAfectada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NroCtrolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroCtrol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTALVENTASColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALVENTAS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TOTALVENTASCONIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTOTALVENTASCONIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoExentoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoExento
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalGravable_ContribuyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalGravable_Contribuye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalIVAContribuyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIVAContribuye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalGravable_NoContribuyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalGravable_NoContribuye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalIVANoContribuyeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalIVANoContribuye
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoGravable_ContribuyeIGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoGravable_ContribuyeIGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MontoIVA_ContribuyeIGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoIVA_ContribuyeIGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Alicuota_ContribuyeIGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlicuota_ContribuyeIGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoGravable_NoContribuyeIGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoGravable_NoContribuyeIGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MontoIVA_NoContribuyeIGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoIVA_NoContribuyeIGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Alicuota_NoContribuyeIGTFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlicuota_NoContribuyeIGTF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoGravable_ContribuyeIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoGravable_ContribuyeIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MontoIVA_ContribuyeIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoIVA_ContribuyeIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Alicuota_ContribuyeIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlicuota_ContribuyeIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MtoGravable_NoContribuyeIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMtoGravable_NoContribuyeIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MontoIVA_NoContribuyeIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMontoIVA_NoContribuyeIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Alicuota_NoContribuyeIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlicuota_NoContribuyeIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RetencionIVAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRetencionIVA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DifRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDifRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PorctRetenColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPorctReten
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NroRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FechaRetencionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFechaRetencion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NroUnicoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNroUnico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DBZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDBZ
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LibroIvaRow
            Get
                Return CType(Me.Rows(index),LibroIvaRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaRowChanging As LibroIvaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaRowChanged As LibroIvaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaRowDeleting As LibroIvaRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaRowDeleted As LibroIvaRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLibroIvaRow(ByVal row As LibroIvaRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLibroIvaRow( _
                    ByVal TipoReg As String,  _
                    ByVal CodSucu As String,  _
                    ByVal Tipo As String,  _
                    ByVal FechaEmision As Date,  _
                    ByVal FechaFactura As Date,  _
                    ByVal FechaT As Date,  _
                    ByVal RifCliente As String,  _
                    ByVal NroImprFiscal As String,  _
                    ByVal NumeroZ As String,  _
                    ByVal NroFacturaFiscal As String,  _
                    ByVal Nombre As String,  _
                    ByVal CodCliente As String,  _
                    ByVal TipoCliente As Short,  _
                    ByVal DescrTipoClie As String,  _
                    ByVal CodOper As String,  _
                    ByVal TIPODOC As String,  _
                    ByVal NumeroDOC As String,  _
                    ByVal FactAfectada As String,  _
                    ByVal NroCtrol As String,  _
                    ByVal TOTALVENTAS As Decimal,  _
                    ByVal TOTALVENTASCONIVA As Decimal,  _
                    ByVal MtoExento As Decimal,  _
                    ByVal TotalGravable_Contribuye As Decimal,  _
                    ByVal TotalIVAContribuye As Decimal,  _
                    ByVal TotalGravable_NoContribuye As Decimal,  _
                    ByVal TotalIVANoContribuye As Decimal,  _
                    ByVal MtoGravable_ContribuyeIGTF As Decimal,  _
                    ByVal MontoIVA_ContribuyeIGTF As Decimal,  _
                    ByVal Alicuota_ContribuyeIGTF As Decimal,  _
                    ByVal MtoGravable_NoContribuyeIGTF As Decimal,  _
                    ByVal MontoIVA_NoContribuyeIGTF As Decimal,  _
                    ByVal Alicuota_NoContribuyeIGTF As Decimal,  _
                    ByVal MtoGravable_ContribuyeIVA As Decimal,  _
                    ByVal MontoIVA_ContribuyeIVA As Decimal,  _
                    ByVal Alicuota_ContribuyeIVA As Decimal,  _
                    ByVal MtoGravable_NoContribuyeIVA As Decimal,  _
                    ByVal MontoIVA_NoContribuyeIVA As Decimal,  _
                    ByVal Alicuota_NoContribuyeIVA As Decimal,  _
                    ByVal RetencionIVA As Decimal,  _
                    ByVal DifRetencion As Decimal,  _
                    ByVal PorctReten As Decimal,  _
                    ByVal NroRetencion As String,  _
                    ByVal FechaRetencion As Date,  _
                    ByVal NroUnico As Integer,  _
                    ByVal DBZ As Integer) As LibroIvaRow
            Dim rowLibroIvaRow As LibroIvaRow = CType(Me.NewRow,LibroIvaRow)
            Dim columnValuesArray() As Object = New Object() {TipoReg, CodSucu, Tipo, FechaEmision, FechaFactura, FechaT, RifCliente, NroImprFiscal, NumeroZ, NroFacturaFiscal, Nombre, CodCliente, TipoCliente, DescrTipoClie, CodOper, TIPODOC, NumeroDOC, FactAfectada, NroCtrol, TOTALVENTAS, TOTALVENTASCONIVA, MtoExento, TotalGravable_Contribuye, TotalIVAContribuye, TotalGravable_NoContribuye, TotalIVANoContribuye, MtoGravable_ContribuyeIGTF, MontoIVA_ContribuyeIGTF, Alicuota_ContribuyeIGTF, MtoGravable_NoContribuyeIGTF, MontoIVA_NoContribuyeIGTF, Alicuota_NoContribuyeIGTF, MtoGravable_ContribuyeIVA, MontoIVA_ContribuyeIVA, Alicuota_ContribuyeIVA, MtoGravable_NoContribuyeIVA, MontoIVA_NoContribuyeIVA, Alicuota_NoContribuyeIVA, RetencionIVA, DifRetencion, PorctReten, NroRetencion, FechaRetencion, NroUnico, DBZ}
            rowLibroIvaRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLibroIvaRow)
            Return rowLibroIvaRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LibroIvaDataTable = CType(MyBase.Clone,LibroIvaDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LibroIvaDataTable()
        End Function
        
    End Class
    
End Class
