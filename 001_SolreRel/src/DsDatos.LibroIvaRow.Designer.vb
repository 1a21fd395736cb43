Partial Public Class DsDatos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LibroIvaRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FactAfectada() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.FactAfectadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FactAfectada' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.FactAfectadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NroCtrol() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.NroCtrolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NroCtrol' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.NroCtrolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTALVENTAS() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.TOTALVENTASColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TOTALVENTAS' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.TOTALVENTASColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TOTALVENTASCONIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.TOTALVENTASCONIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TOTALVENTASCONIVA' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.TOTALVENTASCONIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoExento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MtoExentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoExento' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MtoExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalGravable_Contribuye() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.TotalGravable_ContribuyeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalGravable_Contribuye' de la tabla 'LibroIva' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.TotalGravable_ContribuyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalIVAContribuye() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.TotalIVAContribuyeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalIVAContribuye' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.TotalIVAContribuyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalGravable_NoContribuye() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.TotalGravable_NoContribuyeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalGravable_NoContribuye' de la tabla 'LibroIva' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.TotalGravable_NoContribuyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalIVANoContribuye() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.TotalIVANoContribuyeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalIVANoContribuye' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.TotalIVANoContribuyeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoGravable_ContribuyeIGTF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MtoGravable_ContribuyeIGTFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoGravable_ContribuyeIGTF' de la tabla 'LibroIva' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MtoGravable_ContribuyeIGTFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MontoIVA_ContribuyeIGTF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MontoIVA_ContribuyeIGTFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoIVA_ContribuyeIGTF' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MontoIVA_ContribuyeIGTFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Alicuota_ContribuyeIGTF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.Alicuota_ContribuyeIGTFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alicuota_ContribuyeIGTF' de la tabla 'LibroIva' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.Alicuota_ContribuyeIGTFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoGravable_NoContribuyeIGTF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MtoGravable_NoContribuyeIGTFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoGravable_NoContribuyeIGTF' de la tabla 'LibroIva' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MtoGravable_NoContribuyeIGTFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MontoIVA_NoContribuyeIGTF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MontoIVA_NoContribuyeIGTFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoIVA_NoContribuyeIGTF' de la tabla 'LibroIva' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MontoIVA_NoContribuyeIGTFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Alicuota_NoContribuyeIGTF() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.Alicuota_NoContribuyeIGTFColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alicuota_NoContribuyeIGTF' de la tabla 'LibroIva' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.Alicuota_NoContribuyeIGTFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoGravable_ContribuyeIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MtoGravable_ContribuyeIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoGravable_ContribuyeIVA' de la tabla 'LibroIva' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MtoGravable_ContribuyeIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MontoIVA_ContribuyeIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MontoIVA_ContribuyeIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoIVA_ContribuyeIVA' de la tabla 'LibroIva' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MontoIVA_ContribuyeIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Alicuota_ContribuyeIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.Alicuota_ContribuyeIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alicuota_ContribuyeIVA' de la tabla 'LibroIva' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.Alicuota_ContribuyeIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoGravable_NoContribuyeIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MtoGravable_NoContribuyeIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoGravable_NoContribuyeIVA' de la tabla 'LibroIva' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MtoGravable_NoContribuyeIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MontoIVA_NoContribuyeIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.MontoIVA_NoContribuyeIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoIVA_NoContribuyeIVA' de la tabla 'LibroIva' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.MontoIVA_NoContribuyeIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Alicuota_NoContribuyeIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.Alicuota_NoContribuyeIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alicuota_NoContribuyeIVA' de la tabla 'LibroIva' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.Alicuota_NoContribuyeIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property RetencionIVA() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.RetencionIVAColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RetencionIVA' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.RetencionIVAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DifRetencion() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.DifRetencionColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DifRetencion' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.DifRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PorctReten() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.PorctRetenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorctReten' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.PorctRetenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NroRetencion() As String
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.NroRetencionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NroRetencion' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.NroRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FechaRetencion() As Date
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.FechaRetencionColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FechaRetencion' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.FechaRetencionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NroUnico() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.NroUnicoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'NroUnico' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.NroUnicoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DBZ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableLibroIva.DBZColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DBZ' de la tabla 'LibroIva' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLibroIva.DBZColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoRegNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.TipoRegColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoRegNull()
            Me(Me.tableLibroIva.TipoRegColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodSucuNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.CodSucuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodSucuNull()
            Me(Me.tableLibroIva.CodSucuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTipoNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.TipoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTipoNull()
            Me(Me.tableLibroIva.TipoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFechaEmisionNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.FechaEmisionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFechaEmisionNull()
            Me(Me.tableLibroIva.FechaEmisionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFechaFacturaNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.FechaFacturaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFechaFacturaNull()
            Me(Me.tableLibroIva.FechaFacturaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFechaTNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.FechaTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFechaTNull()
            Me(Me.tableLibroIva.FechaTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsRifClienteNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.RifClienteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetRifClienteNull()
            Me(Me.tableLibroIva.RifClienteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNroImprFiscalNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.NroImprFiscalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNroImprFiscalNull()
            Me(Me.tableLibroIva.NroImprFiscalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroZNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.NumeroZColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroZNull()
            Me(Me.tableLibroIva.NumeroZColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNroFacturaFiscalNull() As Boolean
            Return Me.IsNull(Me.tableLibroIva.NroFacturaFiscalColumn)
        End Function
        
    End Class
    
End Class
