Option Strict Off
Option Explicit On

Partial Public Class CaltaVex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProductosFacturadosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProductosFacturadosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrecioSkuREFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrecioSkuREF
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(False) hides Count from property grids and designers, which would otherwise
        ''' list it next to the data.
        ''' </summary>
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProductosFacturadosRow
            Get
                ' An index outside 0 to Count - 1 raises IndexOutOfRangeException from the
                ' underlying row collection.
                Return CType(Me.Rows(index),ProductosFacturadosRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddProductosFacturadosRow(ByVal row As ProductosFacturadosRow)
            Me.Rows.Add(row)
        End Sub
        
        ''' <summary>
        ''' The money columns are Integer and only Cantidad is Decimal. Under Option Strict Off a
        ''' fractional amount converts silently with banker's rounding, so 12.5 becomes 12 and 13.5
        ''' becomes 14.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddProductosFacturadosRow( _
                    ByVal TipoFac As String,  _
                    ByVal NumeroD As String,  _
                    ByVal FechaE As String,  _
                    ByVal Cantidad As Decimal,  _
                    ByVal Cliente As String,  _
                    ByVal Sku As String,  _
                    ByVal Descripcion As String,  _
                    ByVal Familia As String,  _
                    ByVal CodOper As String,  _
                    ByVal CodUsua As String,  _
                    ByVal CodEsta As String,  _
                    ByVal CodVend As String,  _
                    ByVal NivelPrecio As String,  _
                    ByVal CostoSku As Integer,  _
                    ByVal PrecioSku As Integer,  _
                    ByVal Utilidad As Integer,  _
                    ByVal UtilidadREF As Integer,  _
                    ByVal TotalFactura As Integer,  _
                    ByVal TotalFacturaREF As Integer,  _
                    ByVal DesctoItems As Integer,  _
                    ByVal DesctoItemsREF As Integer,  _
                    ByVal DesctoFac As Integer,  _
                    ByVal DesctoFacREF As Integer,  _
                    ByVal CostoSkuREF As Integer,  _
                    ByVal PrecioSkuREF As Integer) As ProductosFacturadosRow
            ' The read-only columns accept values only while the row is still detached. That is
            ' why ItemArray must be assigned before Rows.Add; swapping the two steps would raise a
            ' ReadOnlyException on the first read-only column.
            Dim rowProductosFacturadosRow As ProductosFacturadosRow = CType(Me.NewRow,ProductosFacturadosRow)
            ' The array order must match the column order in InitClass exactly (25 values for 25
            ' columns). A value in the wrong slot either lands in the wrong column or fails type
            ' conversion for that column.
            Dim columnValuesArray() As Object = New Object() {TipoFac, NumeroD, FechaE, Cantidad, Cliente, Sku, Descripcion, Familia, CodOper, CodUsua, CodEsta, CodVend, NivelPrecio, CostoSku, PrecioSku, Utilidad, UtilidadREF, TotalFactura, TotalFacturaREF, DesctoItems, DesctoItemsREF, DesctoFac, DesctoFacREF, CostoSkuREF, PrecioSkuREF}
            rowProductosFacturadosRow.ItemArray = columnValuesArray
            ' Rows.Add enforces the column constraints: a Nothing TipoFac raises
            ' NoNullAllowedException, and a string longer than its MaxLength is rejected when
            ' assigned.
            Me.Rows.Add(rowProductosFacturadosRow)
            Return rowProductosFacturadosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' MyBase.Clone creates the copy through CreateInstance, which is why the cast to
            ' ProductosFacturadosDataTable succeeds. The copy's private column fields start as
            ' Nothing, so InitVars must run before it is returned.
            Dim cln As ProductosFacturadosDataTable = CType(MyBase.Clone,ProductosFacturadosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this override from Clone and Copy to obtain the typed instance
            ' that receives the copied columns.
            Return New ProductosFacturadosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            ' Columns are looked up by name. If a column is renamed in InitClass but not here, the
            ' field silently becomes Nothing, and every accessor that uses it fails later rather
            ' than at this point.
            Me.columnTipoFac = MyBase.Columns("TipoFac")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnFechaE = MyBase.Columns("FechaE")
            Me.columnCantidad = MyBase.Columns("Cantidad")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnSku = MyBase.Columns("Sku")
            Me.columnDescripcion = MyBase.Columns("Descripcion")
            Me.columnFamilia = MyBase.Columns("Familia")
            Me.columnCodOper = MyBase.Columns("CodOper")
            Me.columnCodUsua = MyBase.Columns("CodUsua")
            Me.columnCodEsta = MyBase.Columns("CodEsta")
            Me.columnCodVend = MyBase.Columns("CodVend")
            Me.columnNivelPrecio = MyBase.Columns("NivelPrecio")
            Me.columnCostoSku = MyBase.Columns("CostoSku")
            Me.columnPrecioSku = MyBase.Columns("PrecioSku")
            Me.columnUtilidad = MyBase.Columns("Utilidad")
            Me.columnUtilidadREF = MyBase.Columns("UtilidadREF")
            Me.columnTotalFactura = MyBase.Columns("TotalFactura")
            Me.columnTotalFacturaREF = MyBase.Columns("TotalFacturaREF")
            Me.columnDesctoItems = MyBase.Columns("DesctoItems")
            Me.columnDesctoItemsREF = MyBase.Columns("DesctoItemsREF")
            Me.columnDesctoFac = MyBase.Columns("DesctoFac")
            Me.columnDesctoFacREF = MyBase.Columns("DesctoFacREF")
            Me.columnCostoSkuREF = MyBase.Columns("CostoSkuREF")
            Me.columnPrecioSkuREF = MyBase.Columns("PrecioSkuREF")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            ' Each column is created and added in this order, and that order defines the ItemArray
            ' positions used by AddProductosFacturadosRow.
            Me.columnTipoFac = New Global.System.Data.DataColumn("TipoFac", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoFac)
            Me.columnNumeroD = New Global.System.Data.DataColumn("NumeroD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroD)
            Me.columnFechaE = New Global.System.Data.DataColumn("FechaE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaE)
            Me.columnCantidad = New Global.System.Data.DataColumn("Cantidad", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnSku = New Global.System.Data.DataColumn("Sku", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSku)
            Me.columnDescripcion = New Global.System.Data.DataColumn("Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescripcion)
            Me.columnFamilia = New Global.System.Data.DataColumn("Familia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFamilia)
            Me.columnCodOper = New Global.System.Data.DataColumn("CodOper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOper)
            Me.columnCodUsua = New Global.System.Data.DataColumn("CodUsua", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodUsua)
            Me.columnCodEsta = New Global.System.Data.DataColumn("CodEsta", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodEsta)
            Me.columnCodVend = New Global.System.Data.DataColumn("CodVend", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodVend)
            Me.columnNivelPrecio = New Global.System.Data.DataColumn("NivelPrecio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNivelPrecio)
            Me.columnCostoSku = New Global.System.Data.DataColumn("CostoSku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoSku)
            Me.columnPrecioSku = New Global.System.Data.DataColumn("PrecioSku", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioSku)
            Me.columnUtilidad = New Global.System.Data.DataColumn("Utilidad", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidad)
            Me.columnUtilidadREF = New Global.System.Data.DataColumn("UtilidadREF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUtilidadREF)
            Me.columnTotalFactura = New Global.System.Data.DataColumn("TotalFactura", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFactura)
            Me.columnTotalFacturaREF = New Global.System.Data.DataColumn("TotalFacturaREF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalFacturaREF)
            Me.columnDesctoItems = New Global.System.Data.DataColumn("DesctoItems", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesctoItems)
            Me.columnDesctoItemsREF = New Global.System.Data.DataColumn("DesctoItemsREF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesctoItemsREF)
            Me.columnDesctoFac = New Global.System.Data.DataColumn("DesctoFac", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesctoFac)
            Me.columnDesctoFacREF = New Global.System.Data.DataColumn("DesctoFacREF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesctoFacREF)
            Me.columnCostoSkuREF = New Global.System.Data.DataColumn("CostoSkuREF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCostoSkuREF)
            Me.columnPrecioSkuREF = New Global.System.Data.DataColumn("PrecioSkuREF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrecioSkuREF)
            ' TipoFac is the only column that rejects nulls. Every other column may hold DBNull.
            Me.columnTipoFac.AllowDBNull = false
            ' Every column is read-only, so rows can be filled only before they are added. After
            ' Rows.Add no value in the table can be edited.
            Me.columnTipoFac.ReadOnly = true
            ' Strings longer than MaxLength are rejected rather than truncated. TipoFac and
            ' NivelPrecio take a single character, and FechaE is held as text of up to 4000
            ' characters, not as a date.
            Me.columnTipoFac.MaxLength = 1
            Me.columnNumeroD.ReadOnly = true
            Me.columnNumeroD.MaxLength = 20
            Me.columnFechaE.ReadOnly = true
            Me.columnFechaE.MaxLength = 4000
            Me.columnCantidad.ReadOnly = true
            Me.columnCliente.ReadOnly = true
            Me.columnCliente.MaxLength = 60
            Me.columnSku.ReadOnly = true
            Me.columnSku.MaxLength = 15
            Me.columnDescripcion.ReadOnly = true
            Me.columnDescripcion.MaxLength = 40
            Me.columnFamilia.ReadOnly = true
            Me.columnFamilia.MaxLength = 275
            Me.columnCodOper.ReadOnly = true
            Me.columnCodOper.MaxLength = 10
            Me.columnCodUsua.ReadOnly = true
            Me.columnCodUsua.MaxLength = 10
            Me.columnCodEsta.ReadOnly = true
            Me.columnCodEsta.MaxLength = 10
            Me.columnCodVend.ReadOnly = true
            Me.columnCodVend.MaxLength = 10
            Me.columnNivelPrecio.ReadOnly = true
            Me.columnNivelPrecio.MaxLength = 1
            Me.columnCostoSku.ReadOnly = true
            Me.columnPrecioSku.ReadOnly = true
            Me.columnUtilidad.ReadOnly = true
            Me.columnUtilidadREF.ReadOnly = true
            Me.columnTotalFactura.ReadOnly = true
            Me.columnTotalFacturaREF.ReadOnly = true
            Me.columnDesctoItems.ReadOnly = true
            Me.columnDesctoItemsREF.ReadOnly = true
            Me.columnDesctoFac.ReadOnly = true
            Me.columnDesctoFacREF.ReadOnly = true
            Me.columnCostoSkuREF.ReadOnly = true
            Me.columnPrecioSkuREF.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewProductosFacturadosRow() As ProductosFacturadosRow
            Return CType(Me.NewRow,ProductosFacturadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProductosFacturadosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProductosFacturadosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The base handler runs first, so untyped DataTable listeners see the change before
            ' the typed event is raised.
            MyBase.OnRowChanged(e)
            ' Testing the backing event field first skips building a
            ' ProductosFacturadosRowChangeEvent when no handler is attached.
            If (Not (Me.ProductosFacturadosRowChangedEvent) Is Nothing) Then
                RaiseEvent ProductosFacturadosRowChanged(Me, New ProductosFacturadosRowChangeEvent(CType(e.Row,ProductosFacturadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' The Changing and Deleting events fire before the change is applied; a handler that
            ' throws here stops the change.
            MyBase.OnRowChanging(e)
            If (Not (Me.ProductosFacturadosRowChangingEvent) Is Nothing) Then
                RaiseEvent ProductosFacturadosRowChanging(Me, New ProductosFacturadosRowChangeEvent(CType(e.Row,ProductosFacturadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ProductosFacturadosRowDeletedEvent) Is Nothing) Then
                RaiseEvent ProductosFacturadosRowDeleted(Me, New ProductosFacturadosRowChangeEvent(CType(e.Row,ProductosFacturadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ProductosFacturadosRowDeletingEvent) Is Nothing) Then
                RaiseEvent ProductosFacturadosRowDeleting(Me, New ProductosFacturadosRowChangeEvent(CType(e.Row,ProductosFacturadosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveProductosFacturadosRow(ByVal row As ProductosFacturadosRow)
            ' Rows.Remove takes the row out of the table entirely instead of marking it Deleted,
            ' so no pending deletion remains to be saved.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            ' A fresh CaltaVex instance is built only to read the DataSet's namespace and its
            ' serializable schema; the type returned below describes this one table.
            Dim ds As CaltaVex = New CaltaVex()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            ' MinOccurs 0 with Decimal.MaxValue as MaxOccurs allows any number of schema elements,
            ' including none.
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' MinOccurs 1 makes the diffgram element mandatory in the described content.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' These fixed attributes record the DataSet namespace and the table type name, so a
            ' reader of the schema can map the content back to this typed table.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ProductosFacturadosDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The DataSet schema is added to the set only if no byte-identical schema is already
            ' registered under the same target namespace. This keeps repeated calls for several
            ' tables from adding the same schema twice.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first; otherwise
                        ' bytes from the previous candidate would stay behind and the lengths
                        ' would never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length cannot be identical. Only equal-length
                        ' schemas get the byte-by-byte comparison below.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop stops at the first differing byte. Reaching the end of s1
                            ' means every byte matched, so the existing schema is kept and nothing
                            ' is added.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block also runs on the early Return above, so both streams are
                    ' closed on every path out of the comparison.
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
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class Facturas_y_Notas_Simplit_V2DataTable
        Inherits Global.System.Data.TypedTableBase(Of Facturas_y_Notas_Simplit_V2Row)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' This table name, spaces included, must match the name used when the table is filled
            ' or read from XML; otherwise the data ends up in a different table.
            Me.TableName = "Facturas y Notas Simplit V2"
            ' BeginInit and EndInit bracket column creation so the table is treated as
            ' initializing until all columns are in place.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when the source table overrides
            ' the DataSet's value, so values the table merely inherits keep following the DataSet.
            ' table.DataSet must not be Nothing, or these comparisons throw.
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
            ' Prefix and MinimumCapacity are always copied because they have no DataSet-level
            ' value to inherit.
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from the serialized data, and InitVars
            ' then binds the private fields to them by name.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
    End Class
    
End Class
