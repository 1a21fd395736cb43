Option Strict Off
Option Explicit On

Partial Public Class DsDatos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LibroIvaFiscalDataTable
        Inherits Global.System.Data.TypedTableBase(Of LibroIvaFiscalRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UltimoNCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUltimoNC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FacturaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFactura
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property NotaCreditoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNotaCredito
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FacAfectadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFacAfectada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TotalVTAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotalVTA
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As LibroIvaFiscalRow
            Get
                Return CType(Me.Rows(index),LibroIvaFiscalRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddLibroIvaFiscalRow(ByVal row As LibroIvaFiscalRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddLibroIvaFiscalRow( _
                    ByVal TipoReg As String,  _
                    ByVal Fecha As Date,  _
                    ByVal RIF As String,  _
                    ByVal Descrip As String,  _
                    ByVal NumeroP As String,  _
                    ByVal NumeroZ As String,  _
                    ByVal PrimerCF As Integer,  _
                    ByVal UltimoCF As Integer,  _
                    ByVal PrimerNC As Integer,  _
                    ByVal UltimoNC As Integer,  _
                    ByVal Factura As String,  _
                    ByVal NotaCredito As String,  _
                    ByVal FacAfectada As String,  _
                    ByVal TotalVTA As Integer,  _
                    ByVal TExento As Integer,  _
                    ByVal TOTALVENTAS As Integer,  _
                    ByVal TOTALVENTASCONIVA As Integer,  _
                    ByVal TotalGravable_Contribuye As Integer,  _
                    ByVal TotalIVAContribuye As Integer,  _
                    ByVal TotalGravable_NoContribuye As Integer,  _
                    ByVal TotalIVANoContribuye As Integer,  _
                    ByVal RetencionIVA As Integer,  _
                    ByVal DifRetencion As Integer,  _
                    ByVal PorctReten As Integer,  _
                    ByVal DBZ As Integer) As LibroIvaFiscalRow
            Dim rowLibroIvaFiscalRow As LibroIvaFiscalRow = CType(Me.NewRow,LibroIvaFiscalRow)
            Dim columnValuesArray() As Object = New Object() {TipoReg, Fecha, RIF, Descrip, NumeroP, NumeroZ, PrimerCF, UltimoCF, PrimerNC, UltimoNC, Factura, NotaCredito, FacAfectada, TotalVTA, TExento, TOTALVENTAS, TOTALVENTASCONIVA, TotalGravable_Contribuye, TotalIVAContribuye, TotalGravable_NoContribuye, TotalIVANoContribuye, RetencionIVA, DifRetencion, PorctReten, DBZ}
            rowLibroIvaFiscalRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLibroIvaFiscalRow)
            Return rowLibroIvaFiscalRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LibroIvaFiscalDataTable = CType(MyBase.Clone,LibroIvaFiscalDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LibroIvaFiscalDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnTipoReg = MyBase.Columns("TipoReg")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnRIF = MyBase.Columns("RIF")
            Me.columnDescrip = MyBase.Columns("Descrip")
            Me.columnNumeroP = MyBase.Columns("NumeroP")
            Me.columnNumeroZ = MyBase.Columns("NumeroZ")
            Me.columnPrimerCF = MyBase.Columns("PrimerCF")
            Me.columnUltimoCF = MyBase.Columns("UltimoCF")
            Me.columnPrimerNC = MyBase.Columns("PrimerNC")
            Me.columnUltimoNC = MyBase.Columns("UltimoNC")
            Me.columnFactura = MyBase.Columns("Factura")
            Me.columnNotaCredito = MyBase.Columns("NotaCredito")
            Me.columnFacAfectada = MyBase.Columns("FacAfectada")
            Me.columnTotalVTA = MyBase.Columns("TotalVTA")
            Me.columnTExento = MyBase.Columns("TExento")
            Me.columnTOTALVENTAS = MyBase.Columns("TOTALVENTAS")
            Me.columnTOTALVENTASCONIVA = MyBase.Columns("TOTALVENTASCONIVA")
            Me.columnTotalGravable_Contribuye = MyBase.Columns("TotalGravable_Contribuye")
            Me.columnTotalIVAContribuye = MyBase.Columns("TotalIVAContribuye")
            Me.columnTotalGravable_NoContribuye = MyBase.Columns("TotalGravable_NoContribuye")
            Me.columnTotalIVANoContribuye = MyBase.Columns("TotalIVANoContribuye")
            Me.columnRetencionIVA = MyBase.Columns("RetencionIVA")
            Me.columnDifRetencion = MyBase.Columns("DifRetencion")
            Me.columnPorctReten = MyBase.Columns("PorctReten")
            Me.columnDBZ = MyBase.Columns("DBZ")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnTipoReg = New Global.System.Data.DataColumn("TipoReg", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTipoReg)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnRIF = New Global.System.Data.DataColumn("RIF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRIF)
            Me.columnDescrip = New Global.System.Data.DataColumn("Descrip", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDescrip)
            Me.columnNumeroP = New Global.System.Data.DataColumn("NumeroP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroP)
            Me.columnNumeroZ = New Global.System.Data.DataColumn("NumeroZ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNumeroZ)
            Me.columnPrimerCF = New Global.System.Data.DataColumn("PrimerCF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimerCF)
            Me.columnUltimoCF = New Global.System.Data.DataColumn("UltimoCF", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoCF)
            Me.columnPrimerNC = New Global.System.Data.DataColumn("PrimerNC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrimerNC)
            Me.columnUltimoNC = New Global.System.Data.DataColumn("UltimoNC", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUltimoNC)
            Me.columnFactura = New Global.System.Data.DataColumn("Factura", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFactura)
            Me.columnNotaCredito = New Global.System.Data.DataColumn("NotaCredito", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNotaCredito)
            Me.columnFacAfectada = New Global.System.Data.DataColumn("FacAfectada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFacAfectada)
            Me.columnTotalVTA = New Global.System.Data.DataColumn("TotalVTA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalVTA)
            Me.columnTExento = New Global.System.Data.DataColumn("TExento", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTExento)
            Me.columnTOTALVENTAS = New Global.System.Data.DataColumn("TOTALVENTAS", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALVENTAS)
            Me.columnTOTALVENTASCONIVA = New Global.System.Data.DataColumn("TOTALVENTASCONIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTALVENTASCONIVA)
            Me.columnTotalGravable_Contribuye = New Global.System.Data.DataColumn("TotalGravable_Contribuye", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGravable_Contribuye)
            Me.columnTotalIVAContribuye = New Global.System.Data.DataColumn("TotalIVAContribuye", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVAContribuye)
            Me.columnTotalGravable_NoContribuye = New Global.System.Data.DataColumn("TotalGravable_NoContribuye", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalGravable_NoContribuye)
            Me.columnTotalIVANoContribuye = New Global.System.Data.DataColumn("TotalIVANoContribuye", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotalIVANoContribuye)
            Me.columnRetencionIVA = New Global.System.Data.DataColumn("RetencionIVA", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRetencionIVA)
            Me.columnDifRetencion = New Global.System.Data.DataColumn("DifRetencion", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDifRetencion)
            Me.columnPorctReten = New Global.System.Data.DataColumn("PorctReten", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPorctReten)
            Me.columnDBZ = New Global.System.Data.DataColumn("DBZ", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDBZ)
            Me.columnTipoReg.ReadOnly = true
            Me.columnTipoReg.MaxLength = 6
            Me.columnRIF.ReadOnly = true
            Me.columnRIF.MaxLength = 1
            Me.columnDescrip.ReadOnly = true
            Me.columnDescrip.MaxLength = 1
            Me.columnNumeroP.MaxLength = 15
            Me.columnNumeroZ.MaxLength = 10
            Me.columnPrimerCF.ReadOnly = true
            Me.columnUltimoCF.ReadOnly = true
            Me.columnPrimerNC.ReadOnly = true
            Me.columnUltimoNC.ReadOnly = true
            Me.columnFactura.ReadOnly = true
            Me.columnFactura.MaxLength = 1
            Me.columnNotaCredito.ReadOnly = true
            Me.columnNotaCredito.MaxLength = 1
            Me.columnFacAfectada.ReadOnly = true
            Me.columnFacAfectada.MaxLength = 1
            Me.columnTotalVTA.ReadOnly = true
            Me.columnTExento.ReadOnly = true
            Me.columnTOTALVENTAS.ReadOnly = true
            Me.columnTOTALVENTASCONIVA.ReadOnly = true
            Me.columnTotalGravable_Contribuye.ReadOnly = true
            Me.columnTotalIVAContribuye.ReadOnly = true
            Me.columnTotalGravable_NoContribuye.ReadOnly = true
            Me.columnTotalIVANoContribuye.ReadOnly = true
            Me.columnRetencionIVA.ReadOnly = true
            Me.columnDifRetencion.ReadOnly = true
            Me.columnPorctReten.ReadOnly = true
            Me.columnDBZ.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function NewLibroIvaFiscalRow() As LibroIvaFiscalRow
            Return CType(Me.NewRow,LibroIvaFiscalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LibroIvaFiscalRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LibroIvaFiscalRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LibroIvaFiscalRowChanged(Me, New LibroIvaFiscalRowChangeEvent(CType(e.Row,LibroIvaFiscalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LibroIvaFiscalRowChanging(Me, New LibroIvaFiscalRowChangeEvent(CType(e.Row,LibroIvaFiscalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LibroIvaFiscalRowDeleted(Me, New LibroIvaFiscalRowChangeEvent(CType(e.Row,LibroIvaFiscalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LibroIvaFiscalRowDeleting(Me, New LibroIvaFiscalRowChangeEvent(CType(e.Row,LibroIvaFiscalRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub RemoveLibroIvaFiscalRow(ByVal row As LibroIvaFiscalRow)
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
            attribute2.FixedValue = "LibroIvaFiscalDataTable"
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
        
        Private Sub LibroIvaFiscalDataTable_LibroIvaFiscalRowChanging(ByVal sender As Object, ByVal e As LibroIvaFiscalRowChangeEvent) Handles Me.LibroIvaFiscalRowChanging
        End Sub
    End Class
    
End Class
