Partial Class CaltaVex
    Inherits Global.System.Data.DataSet
    
    Partial Public Class Facturas_y_Notas_Simplit_V2Row
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodOper() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.CodOperColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodOper' de la tabla 'Facturas y Notas Simplit V2' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.CodOperColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodEsta() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.CodEstaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodEsta' de la tabla 'Facturas y Notas Simplit V2' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.CodEstaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodUsua() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.CodUsuaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodUsua' de la tabla 'Facturas y Notas Simplit V2' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.CodUsuaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodClie() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.CodClieColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodClie' de la tabla 'Facturas y Notas Simplit V2' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.CodClieColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cliente() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.ClienteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cliente' de la tabla 'Facturas y Notas Simplit V2' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.ClienteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ID3() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.ID3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ID3' de la tabla 'Facturas y Notas Simplit V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.ID3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Signo() As Short
            Get
                Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.SignoColumn),Short)
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.SignoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Factor() As Decimal
            Get
                Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.FactorColumn),Decimal)
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.FactorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'Facturas y Notas Simplit V2' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TExento() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.TExentoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TExento' de la tabla 'Facturas y Notas Simplit V2' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.TExentoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TGravable() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.TGravableColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TGravable' de la tabla 'Facturas y Notas Simplit V2' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.TGravableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoTax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoTax' de la tabla 'Facturas y Notas Simplit V2' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DesctoP() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoPColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DesctoP' de la tabla 'Facturas y Notas Simplit V2' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descto() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descto' de la tabla 'Facturas y Notas Simplit V2' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoTotal' de la tabla 'Facturas y Notas Simplit V2' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Utilidad() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.UtilidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Utilidad' de la tabla 'Facturas y Notas Simplit V2' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.UtilidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotalRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.SubTotalRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalRef' de la tabla 'Facturas y Notas Simplit V2' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.SubTotalRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TExentoRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.TExentoRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TExentoRef' de la tabla 'Facturas y Notas Simplit V2' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.TExentoRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TGravableRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.TGravableRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TGravableRef' de la tabla 'Facturas y Notas Simplit V2' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.TGravableRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoTaxRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTaxRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoTaxRef' de la tabla 'Facturas y Notas Simplit V2' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTaxRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DesctoPRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoPRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DesctoPRef' de la tabla 'Facturas y Notas Simplit V2' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoPRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DesctoRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DesctoRef' de la tabla 'Facturas y Notas Simplit V2' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.DesctoRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MtoTotalRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTotalRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MtoTotalRef' de la tabla 'Facturas y Notas Simplit V2' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.MtoTotalRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UtilidadRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.UtilidadRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'UtilidadRef' de la tabla 'Facturas y Notas Simplit V2' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.UtilidadRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PorUtil() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.PorUtilColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PorUtil' de la tabla 'Facturas y Notas Simplit V2' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.PorUtilColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodPago() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.CodPagoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodPago' de la tabla 'Facturas y Notas Simplit V2' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.CodPagoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FP() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.FPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FP' de la tabla 'Facturas y Notas Simplit V2' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.FPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MontoFp() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.MontoFpColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoFp' de la tabla 'Facturas y Notas Simplit V2' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.MontoFpColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MontoFpRef() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.MontoFpRefColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MontoFpRef' de la tabla 'Facturas y Notas Simplit V2' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.MontoFpRefColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Facturada() As String
            Get
                Try 
                    Return CType(Me(Me.tableFacturas_y_Notas_Simplit_V2.FacturadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Facturada' de la tabla 'Facturas y Notas Simplit V2' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableFacturas_y_Notas_Simplit_V2.FacturadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsFechaTNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_y_Notas_Simplit_V2.FechaTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetFechaTNull()
            Me(Me.tableFacturas_y_Notas_Simplit_V2.FechaTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroRNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_y_Notas_Simplit_V2.NumeroRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroRNull()
            Me(Me.tableFacturas_y_Notas_Simplit_V2.NumeroRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroFNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_y_Notas_Simplit_V2.NumeroFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroFNull()
            Me(Me.tableFacturas_y_Notas_Simplit_V2.NumeroFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroPNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_y_Notas_Simplit_V2.NumeroPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroPNull()
            Me(Me.tableFacturas_y_Notas_Simplit_V2.NumeroPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsNumeroCNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_y_Notas_Simplit_V2.NumeroCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetNumeroCNull()
            Me(Me.tableFacturas_y_Notas_Simplit_V2.NumeroCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodVendNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_y_Notas_Simplit_V2.CodVendColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodVendNull()
            Me(Me.tableFacturas_y_Notas_Simplit_V2.CodVendColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodOperNull() As Boolean
            Return Me.IsNull(Me.tableFacturas_y_Notas_Simplit_V2.CodOperColumn)
        End Function
        
    End Class
    
End Class
