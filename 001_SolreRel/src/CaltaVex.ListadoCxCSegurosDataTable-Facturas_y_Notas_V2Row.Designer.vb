Partial Public Class CaltaVex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ListadoCxCSegurosDataTable
        Inherits Global.System.Data.TypedTableBase(Of ListadoCxCSegurosRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddListadoCxCSegurosRow(ByVal row As ListadoCxCSegurosRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddListadoCxCSegurosRow(ByVal FechaE As String, ByVal Cliente As String, ByVal NumeroD As String, ByVal Factor As Decimal, ByVal Monto As Decimal, ByVal Saldo As Decimal, ByVal MontoMEx As Decimal, ByVal SaldoMEx As Decimal, ByVal NroCtrol As String, ByVal Clave As String, ByVal Titular As String, ByVal Beneficiario As String) As ListadoCxCSegurosRow
            Dim rowListadoCxCSegurosRow As ListadoCxCSegurosRow = CType(Me.NewRow,ListadoCxCSegurosRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, FechaE, Cliente, NumeroD, Factor, Monto, Saldo, MontoMEx, SaldoMEx, NroCtrol, Clave, Titular, Beneficiario}
            rowListadoCxCSegurosRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowListadoCxCSegurosRow)
            Return rowListadoCxCSegurosRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ListadoCxCSegurosDataTable = CType(MyBase.Clone,ListadoCxCSegurosDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ListadoCxCSegurosDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnNroUnico = MyBase.Columns("NroUnico")
            Me.columnFechaE = MyBase.Columns("FechaE")
            Me.columnCliente = MyBase.Columns("Cliente")
            Me.columnNumeroD = MyBase.Columns("NumeroD")
            Me.columnFactor = MyBase.Columns("Factor")
            Me.columnMonto = MyBase.Columns("Monto")
            Me.columnSaldo = MyBase.Columns("Saldo")
            Me.columnMontoMEx = MyBase.Columns("MontoMEx")
            Me.columnSaldoMEx = MyBase.Columns("SaldoMEx")
            Me.columnNroCtrol = MyBase.Columns("NroCtrol")
            Me.columnClave = MyBase.Columns("Clave")
            Me.columnTitular = MyBase.Columns("Titular")
            Me.columnBeneficiario = MyBase.Columns("Beneficiario")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnNroUnico = New Global.System.Data.DataColumn("NroUnico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroUnico)
            Me.columnFechaE = New Global.System.Data.DataColumn("FechaE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaE)
            Me.columnCliente = New Global.System.Data.DataColumn("Cliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCliente)
            Me.columnNumeroD = New Global.System.Data.DataColumn("NumeroD", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroD)
            Me.columnFactor = New Global.System.Data.DataColumn("Factor", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactor)
            Me.columnMonto = New Global.System.Data.DataColumn("Monto", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMonto)
            Me.columnSaldo = New Global.System.Data.DataColumn("Saldo", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldo)
            Me.columnMontoMEx = New Global.System.Data.DataColumn("MontoMEx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoMEx)
            Me.columnSaldoMEx = New Global.System.Data.DataColumn("SaldoMEx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSaldoMEx)
            Me.columnNroCtrol = New Global.System.Data.DataColumn("NroCtrol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroCtrol)
            Me.columnClave = New Global.System.Data.DataColumn("Clave", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClave)
            Me.columnTitular = New Global.System.Data.DataColumn("Titular", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTitular)
            Me.columnBeneficiario = New Global.System.Data.DataColumn("Beneficiario", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBeneficiario)
            Me.columnNroUnico.AutoIncrement = true
            Me.columnNroUnico.AutoIncrementSeed = -1
            Me.columnNroUnico.AutoIncrementStep = -1
            Me.columnNroUnico.AllowDBNull = false
            Me.columnNroUnico.ReadOnly = true
            Me.columnFechaE.ReadOnly = true
            Me.columnFechaE.MaxLength = 4000
            Me.columnCliente.MaxLength = 60
            Me.columnNumeroD.AllowDBNull = false
            Me.columnNumeroD.MaxLength = 20
            Me.columnFactor.AllowDBNull = false
            Me.columnMonto.AllowDBNull = false
            Me.columnSaldo.AllowDBNull = false
            Me.columnMontoMEx.AllowDBNull = false
            Me.columnSaldoMEx.AllowDBNull = false
            Me.columnNroCtrol.ReadOnly = true
            Me.columnNroCtrol.MaxLength = 20
            Me.columnClave.ReadOnly = true
            Me.columnClave.MaxLength = 30
            Me.columnTitular.ReadOnly = true
            Me.columnTitular.MaxLength = 60
            Me.columnBeneficiario.ReadOnly = true
            Me.columnBeneficiario.MaxLength = 60
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewListadoCxCSegurosRow() As ListadoCxCSegurosRow
            Return CType(Me.NewRow,ListadoCxCSegurosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ListadoCxCSegurosRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ListadoCxCSegurosRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ListadoCxCSegurosRowChangedEvent) Is Nothing) Then
                RaiseEvent ListadoCxCSegurosRowChanged(Me, New ListadoCxCSegurosRowChangeEvent(CType(e.Row,ListadoCxCSegurosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ListadoCxCSegurosRowChangingEvent) Is Nothing) Then
                RaiseEvent ListadoCxCSegurosRowChanging(Me, New ListadoCxCSegurosRowChangeEvent(CType(e.Row,ListadoCxCSegurosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ListadoCxCSegurosRowDeletedEvent) Is Nothing) Then
                RaiseEvent ListadoCxCSegurosRowDeleted(Me, New ListadoCxCSegurosRowChangeEvent(CType(e.Row,ListadoCxCSegurosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ListadoCxCSegurosRowDeletingEvent) Is Nothing) Then
                RaiseEvent ListadoCxCSegurosRowDeleting(Me, New ListadoCxCSegurosRowChangeEvent(CType(e.Row,ListadoCxCSegurosRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveListadoCxCSegurosRow(ByVal row As ListadoCxCSegurosRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As CaltaVex = New CaltaVex()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "ListadoCxCSegurosDataTable"
            type.Attributes.Add(attribute2)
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
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class Facturas_y_Notas_V2Row
        Inherits Global.System.Data.DataRow
        
        Private tableFacturas_y_Notas_V2 As Facturas_y_Notas_V2DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableFacturas_y_Notas_V2 = CType(Me.Table,Facturas_y_Notas_V2DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FechaT() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.FechaTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaT' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.FechaTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TipoFac() As String
            Get
                Return CType(Me(Me.tableFacturas_y_Notas_V2.TipoFacColumn),String)
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.TipoFacColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroD() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.NumeroDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroD' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.NumeroDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroR() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.NumeroRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroR' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.NumeroRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroF() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.NumeroFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NumeroF' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.NumeroFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodVend() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.CodVendColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodVend' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.CodVendColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodOper() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.CodOperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodOper' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.CodOperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Factor() As Decimal
            Get
                Return CType(Me(Me.tableFacturas_y_Notas_V2.FactorColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DesctoP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.DesctoPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DesctoP' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.DesctoPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.DesctoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descto' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.DesctoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TExento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.TExentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TExento' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.TExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TGravable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.TGravableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TGravable' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.TGravableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.MtoTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoTax' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.MtoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.MtoTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoTotal' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.MtoTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Signo() As Short
            Get
                Return CType(Me(Me.tableFacturas_y_Notas_V2.SignoColumn),Short)
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.SignoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Facturada() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_V2.FacturadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Facturada' de la tabla 'Facturas y Notas V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_V2.FacturadaColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
