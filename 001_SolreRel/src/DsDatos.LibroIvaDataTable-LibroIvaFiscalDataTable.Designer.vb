Partial Public Class DsDatos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LibroIvaDataTable
        Inherits Global.System.Data.TypedTableBase(Of LibroIvaRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipoReg = MyBase.Columns("TipoReg")
            Me.columnCodSucu = MyBase.Columns("CodSucu")
            Me.columnTipo = MyBase.Columns("Tipo")
            Me.columnFechaEmision = MyBase.Columns("FechaEmision")
            Me.columnFechaFactura = MyBase.Columns("FechaFactura")
            Me.columnFechaT = MyBase.Columns("FechaT")
            Me.columnRifCliente = MyBase.Columns("RifCliente")
            Me.columnNroImprFiscal = MyBase.Columns("NroImprFiscal")
            Me.columnNumeroZ = MyBase.Columns("NumeroZ")
            Me.columnNroFacturaFiscal = MyBase.Columns("NroFacturaFiscal")
            Me.columnNombre = MyBase.Columns("Nombre")
            Me.columnCodCliente = MyBase.Columns("CodCliente")
            Me.columnTipoCliente = MyBase.Columns("TipoCliente")
            Me.columnDescrTipoClie = MyBase.Columns("DescrTipoClie")
            Me.columnCodOper = MyBase.Columns("CodOper")
            Me.columnTIPODOC = MyBase.Columns("TIPODOC")
            Me.columnNumeroDOC = MyBase.Columns("NumeroDOC")
            Me.columnFactAfectada = MyBase.Columns("FactAfectada")
            Me.columnNroCtrol = MyBase.Columns("NroCtrol")
            Me.columnTOTALVENTAS = MyBase.Columns("TOTALVENTAS")
            Me.columnTOTALVENTASCONIVA = MyBase.Columns("TOTALVENTASCONIVA")
            Me.columnMtoExento = MyBase.Columns("MtoExento")
            Me.columnTotalGravable_Contribuye = MyBase.Columns("TotalGravable_Contribuye")
            Me.columnTotalIVAContribuye = MyBase.Columns("TotalIVAContribuye")
            Me.columnTotalGravable_NoContribuye = MyBase.Columns("TotalGravable_NoContribuye")
            Me.columnTotalIVANoContribuye = MyBase.Columns("TotalIVANoContribuye")
            Me.columnMtoGravable_ContribuyeIGTF = MyBase.Columns("MtoGravable_ContribuyeIGTF")
            Me.columnMontoIVA_ContribuyeIGTF = MyBase.Columns("MontoIVA_ContribuyeIGTF")
            Me.columnAlicuota_ContribuyeIGTF = MyBase.Columns("Alicuota_ContribuyeIGTF")
            Me.columnMtoGravable_NoContribuyeIGTF = MyBase.Columns("MtoGravable_NoContribuyeIGTF")
            Me.columnMontoIVA_NoContribuyeIGTF = MyBase.Columns("MontoIVA_NoContribuyeIGTF")
            Me.columnAlicuota_NoContribuyeIGTF = MyBase.Columns("Alicuota_NoContribuyeIGTF")
            Me.columnMtoGravable_ContribuyeIVA = MyBase.Columns("MtoGravable_ContribuyeIVA")
            Me.columnMontoIVA_ContribuyeIVA = MyBase.Columns("MontoIVA_ContribuyeIVA")
            Me.columnAlicuota_ContribuyeIVA = MyBase.Columns("Alicuota_ContribuyeIVA")
            Me.columnMtoGravable_NoContribuyeIVA = MyBase.Columns("MtoGravable_NoContribuyeIVA")
            Me.columnMontoIVA_NoContribuyeIVA = MyBase.Columns("MontoIVA_NoContribuyeIVA")
            Me.columnAlicuota_NoContribuyeIVA = MyBase.Columns("Alicuota_NoContribuyeIVA")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnDifRetencion = MyBase.Columns("DifRetencion")
            Me.columnPorctReten = MyBase.Columns("PorctReten")
            Me.columnNroRetencion = MyBase.Columns("NroRetencion")
            Me.columnFechaRetencion = MyBase.Columns("FechaRetencion")
            Me.columnNroUnico = MyBase.Columns("NroUnico")
            Me.columnDBZ = MyBase.Columns("DBZ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipoReg = New Global.System.Data.DataColumn("TipoReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoReg)
            Me.columnCodSucu = New Global.System.Data.DataColumn("CodSucu", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodSucu)
            Me.columnTipo = New Global.System.Data.DataColumn("Tipo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipo)
            Me.columnFechaEmision = New Global.System.Data.DataColumn("FechaEmision", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaEmision)
            Me.columnFechaFactura = New Global.System.Data.DataColumn("FechaFactura", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaFactura)
            Me.columnFechaT = New Global.System.Data.DataColumn("FechaT", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaT)
            Me.columnRifCliente = New Global.System.Data.DataColumn("RifCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRifCliente)
            Me.columnNroImprFiscal = New Global.System.Data.DataColumn("NroImprFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroImprFiscal)
            Me.columnNumeroZ = New Global.System.Data.DataColumn("NumeroZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroZ)
            Me.columnNroFacturaFiscal = New Global.System.Data.DataColumn("NroFacturaFiscal", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroFacturaFiscal)
            Me.columnNombre = New Global.System.Data.DataColumn("Nombre", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre)
            Me.columnCodCliente = New Global.System.Data.DataColumn("CodCliente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodCliente)
            Me.columnTipoCliente = New Global.System.Data.DataColumn("TipoCliente", GetType(Short), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoCliente)
            Me.columnDescrTipoClie = New Global.System.Data.DataColumn("DescrTipoClie", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrTipoClie)
            Me.columnCodOper = New Global.System.Data.DataColumn("CodOper", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCodOper)
            Me.columnTIPODOC = New Global.System.Data.DataColumn("TIPODOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTIPODOC)
            Me.columnNumeroDOC = New Global.System.Data.DataColumn("NumeroDOC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroDOC)
            Me.columnFactAfectada = New Global.System.Data.DataColumn("FactAfectada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactAfectada)
            Me.columnNroCtrol = New Global.System.Data.DataColumn("NroCtrol", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroCtrol)
            Me.columnTOTALVENTAS = New Global.System.Data.DataColumn("TOTALVENTAS", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALVENTAS)
            Me.columnTOTALVENTASCONIVA = New Global.System.Data.DataColumn("TOTALVENTASCONIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALVENTASCONIVA)
            Me.columnMtoExento = New Global.System.Data.DataColumn("MtoExento", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoExento)
            Me.columnTotalGravable_Contribuye = New Global.System.Data.DataColumn("TotalGravable_Contribuye", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGravable_Contribuye)
            Me.columnTotalIVAContribuye = New Global.System.Data.DataColumn("TotalIVAContribuye", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVAContribuye)
            Me.columnTotalGravable_NoContribuye = New Global.System.Data.DataColumn("TotalGravable_NoContribuye", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGravable_NoContribuye)
            Me.columnTotalIVANoContribuye = New Global.System.Data.DataColumn("TotalIVANoContribuye", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVANoContribuye)
            Me.columnMtoGravable_ContribuyeIGTF = New Global.System.Data.DataColumn("MtoGravable_ContribuyeIGTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoGravable_ContribuyeIGTF)
            Me.columnMontoIVA_ContribuyeIGTF = New Global.System.Data.DataColumn("MontoIVA_ContribuyeIGTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoIVA_ContribuyeIGTF)
            Me.columnAlicuota_ContribuyeIGTF = New Global.System.Data.DataColumn("Alicuota_ContribuyeIGTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlicuota_ContribuyeIGTF)
            Me.columnMtoGravable_NoContribuyeIGTF = New Global.System.Data.DataColumn("MtoGravable_NoContribuyeIGTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoGravable_NoContribuyeIGTF)
            Me.columnMontoIVA_NoContribuyeIGTF = New Global.System.Data.DataColumn("MontoIVA_NoContribuyeIGTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoIVA_NoContribuyeIGTF)
            Me.columnAlicuota_NoContribuyeIGTF = New Global.System.Data.DataColumn("Alicuota_NoContribuyeIGTF", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlicuota_NoContribuyeIGTF)
            Me.columnMtoGravable_ContribuyeIVA = New Global.System.Data.DataColumn("MtoGravable_ContribuyeIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoGravable_ContribuyeIVA)
            Me.columnMontoIVA_ContribuyeIVA = New Global.System.Data.DataColumn("MontoIVA_ContribuyeIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoIVA_ContribuyeIVA)
            Me.columnAlicuota_ContribuyeIVA = New Global.System.Data.DataColumn("Alicuota_ContribuyeIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlicuota_ContribuyeIVA)
            Me.columnMtoGravable_NoContribuyeIVA = New Global.System.Data.DataColumn("MtoGravable_NoContribuyeIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMtoGravable_NoContribuyeIVA)
            Me.columnMontoIVA_NoContribuyeIVA = New Global.System.Data.DataColumn("MontoIVA_NoContribuyeIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMontoIVA_NoContribuyeIVA)
            Me.columnAlicuota_NoContribuyeIVA = New Global.System.Data.DataColumn("Alicuota_NoContribuyeIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlicuota_NoContribuyeIVA)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnDifRetencion = New Global.System.Data.DataColumn("DifRetencion", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDifRetencion)
            Me.columnPorctReten = New Global.System.Data.DataColumn("PorctReten", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorctReten)
            Me.columnNroRetencion = New Global.System.Data.DataColumn("NroRetencion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroRetencion)
            Me.columnFechaRetencion = New Global.System.Data.DataColumn("FechaRetencion", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFechaRetencion)
            Me.columnNroUnico = New Global.System.Data.DataColumn("NroUnico", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNroUnico)
            Me.columnDBZ = New Global.System.Data.DataColumn("DBZ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBZ)
            Me.columnTipoReg.ReadOnly = true
            Me.columnTipoReg.MaxLength = 6
            Me.columnCodSucu.ReadOnly = true
            Me.columnCodSucu.MaxLength = 5
            Me.columnTipo.ReadOnly = true
            Me.columnTipo.MaxLength = 2
            Me.columnFechaEmision.ReadOnly = true
            Me.columnFechaFactura.ReadOnly = true
            Me.columnFechaT.ReadOnly = true
            Me.columnRifCliente.ReadOnly = true
            Me.columnRifCliente.MaxLength = 25
            Me.columnNroImprFiscal.ReadOnly = true
            Me.columnNroImprFiscal.MaxLength = 15
            Me.columnNumeroZ.ReadOnly = true
            Me.columnNumeroZ.MaxLength = 10
            Me.columnNroFacturaFiscal.ReadOnly = true
            Me.columnNroFacturaFiscal.MaxLength = 40
            Me.columnNombre.ReadOnly = true
            Me.columnNombre.MaxLength = 60
            Me.columnCodCliente.ReadOnly = true
            Me.columnCodCliente.MaxLength = 15
            Me.columnTipoCliente.ReadOnly = true
            Me.columnDescrTipoClie.ReadOnly = true
            Me.columnDescrTipoClie.MaxLength = 22
            Me.columnCodOper.ReadOnly = true
            Me.columnCodOper.MaxLength = 10
            Me.columnTIPODOC.ReadOnly = true
            Me.columnTIPODOC.MaxLength = 3
            Me.columnNumeroDOC.ReadOnly = true
            Me.columnNumeroDOC.MaxLength = 20
            Me.columnFactAfectada.ReadOnly = true
            Me.columnFactAfectada.MaxLength = 20
            Me.columnNroCtrol.ReadOnly = true
            Me.columnNroCtrol.MaxLength = 20
            Me.columnTOTALVENTAS.ReadOnly = true
            Me.columnTOTALVENTASCONIVA.ReadOnly = true
            Me.columnMtoExento.ReadOnly = true
            Me.columnTotalGravable_Contribuye.ReadOnly = true
            Me.columnTotalIVAContribuye.ReadOnly = true
            Me.columnTotalGravable_NoContribuye.ReadOnly = true
            Me.columnTotalIVANoContribuye.ReadOnly = true
            Me.columnMtoGravable_ContribuyeIGTF.ReadOnly = true
            Me.columnMontoIVA_ContribuyeIGTF.ReadOnly = true
            Me.columnAlicuota_ContribuyeIGTF.ReadOnly = true
            Me.columnMtoGravable_NoContribuyeIGTF.ReadOnly = true
            Me.columnMontoIVA_NoContribuyeIGTF.ReadOnly = true
            Me.columnAlicuota_NoContribuyeIGTF.ReadOnly = true
            Me.columnMtoGravable_ContribuyeIVA.ReadOnly = true
            Me.columnMontoIVA_ContribuyeIVA.ReadOnly = true
            Me.columnAlicuota_ContribuyeIVA.ReadOnly = true
            Me.columnMtoGravable_NoContribuyeIVA.ReadOnly = true
            Me.columnMontoIVA_NoContribuyeIVA.ReadOnly = true
            Me.columnAlicuota_NoContribuyeIVA.ReadOnly = true
            Me.columnRetencionIVA.ReadOnly = true
            Me.columnDifRetencion.ReadOnly = true
            Me.columnPorctReten.ReadOnly = true
            Me.columnNroRetencion.ReadOnly = true
            Me.columnNroRetencion.MaxLength = 20
            Me.columnFechaRetencion.ReadOnly = true
            Me.columnNroUnico.ReadOnly = true
            Me.columnDBZ.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLibroIvaRow() As LibroIvaRow
            Return CType(Me.NewRow,LibroIvaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LibroIvaRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LibroIvaRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LibroIvaRowChanged(Me, New LibroIvaRowChangeEvent(CType(e.Row,LibroIvaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LibroIvaRowChanging(Me, New LibroIvaRowChangeEvent(CType(e.Row,LibroIvaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LibroIvaRowDeleted(Me, New LibroIvaRowChangeEvent(CType(e.Row,LibroIvaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LibroIvaRowDeleting(Me, New LibroIvaRowChangeEvent(CType(e.Row,LibroIvaRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLibroIvaRow(ByVal row As LibroIvaRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DsDatos = New DsDatos()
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
            attribute2.FixedValue = "LibroIvaDataTable"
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
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class LibroIvaFiscalDataTable
        Inherits Global.System.Data.TypedTableBase(Of LibroIvaFiscalRow)
        
        Private columnTipoReg As Global.System.Data.DataColumn
        
        Private columnFecha As Global.System.Data.DataColumn
        
        Private columnRIF As Global.System.Data.DataColumn
        
        Private columnDescrip As Global.System.Data.DataColumn
        
        Private columnNumeroP As Global.System.Data.DataColumn
        
        Private columnNumeroZ As Global.System.Data.DataColumn
        
        Private columnPrimerCF As Global.System.Data.DataColumn
        
        Private columnUltimoCF As Global.System.Data.DataColumn
        
        Private columnPrimerNC As Global.System.Data.DataColumn
        
        Private columnUltimoNC As Global.System.Data.DataColumn
        
        Private columnFactura As Global.System.Data.DataColumn
        
        Private columnNotaCredito As Global.System.Data.DataColumn
        
        Private columnFacAfectada As Global.System.Data.DataColumn
        
        Private columnTotalVTA As Global.System.Data.DataColumn
        
        Private columnTExento As Global.System.Data.DataColumn
        
        Private columnTOTALVENTAS As Global.System.Data.DataColumn
        
        Private columnTOTALVENTASCONIVA As Global.System.Data.DataColumn
        
        Private columnTotalGravable_Contribuye As Global.System.Data.DataColumn
        
        Private columnTotalIVAContribuye As Global.System.Data.DataColumn
        
        Private columnTotalGravable_NoContribuye As Global.System.Data.DataColumn
        
        Private columnTotalIVANoContribuye As Global.System.Data.DataColumn
        
        Private columnRetencionIVA As Global.System.Data.DataColumn
        
        Private columnDifRetencion As Global.System.Data.DataColumn
        
        Private columnPorctReten As Global.System.Data.DataColumn
        
        Private columnDBZ As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LibroIvaFiscal"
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
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RIFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRIF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DescripColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDescrip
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
        Public ReadOnly Property NumeroZColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNumeroZ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrimerCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimerCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UltimoCFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoCF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PrimerNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrimerNC
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaFiscalRowChanging As LibroIvaFiscalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaFiscalRowChanged As LibroIvaFiscalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaFiscalRowDeleting As LibroIvaFiscalRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event LibroIvaFiscalRowDeleted As LibroIvaFiscalRowChangeEventHandler
        
    End Class
    
End Class
