Option Strict Off
Option Explicit On

Partial Public Class DsDatos
    Inherits Global.System.Data.DataSet
    
    Partial Public Class FacturasNotasRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubTotalUsdNull()
            ' Stores DBNull rather than zero. After this call the SubTotalUsd getter throws
            ' StrongTypingException until a value is written again. If the column does not allow
            ' nulls, this assignment throws NoNullAllowedException.
            Me(Me.tableFacturasNotas.SubTotalUsdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class ProductosFacSinUtilidadRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Local-currency and USD amounts are separate columns, and nothing in this row derives one
        ''' from another. Setting Precio or Cantidad leaves SubTotal, Iva and Total unchanged, and
        ''' setting Total leaves TotalUsd unchanged. For example, with Precio 10, changing Cantidad
        ''' from 2 to 3 still leaves SubTotal at 20 until the caller writes 30.
        ''' </summary>
        Private tableProductosFacSinUtilidad As ProductosFacSinUtilidadDataTable
        
        ''' <summary>
        ''' Friend scope means rows are built by the typed table through NewRow and a
        ''' DataRowBuilder, not constructed by outside code.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' MyBase.New has to run first, because the base constructor ties the row to its table
            ' and Me.Table is read on this line. The cast is done once and cached so every
            ' accessor can read columns without casting again. It throws InvalidCastException if
            ' the builder comes from a table of another type.
            Me.tableProductosFacSinUtilidad = CType(Me.Table,ProductosFacSinUtilidadDataTable)
        End Sub
        
        ''' <summary>
        ''' DebuggerNonUserCode makes the debugger step over these accessors, so a thrown
        ''' StrongTypingException shows up at the calling line.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodItem() As String
            Get
                ' Converting DBNull to String throws InvalidCastException. The Try turns that into
                ' a StrongTypingException naming the column and table. Callers should test
                ' IsCodItemNull first when the column may be empty.
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.CodItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' Only InvalidCastException is wrapped. The message always says DBNull, even
                    ' when the cast failed on a stored value that is not null. Other failures pass
                    ' through unchanged, such as DeletedRowInaccessibleException when the row has
                    ' been deleted.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodItem' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writing through the indexer raises the table's ColumnChanging and ColumnChanged
                ' events and checks the column's constraints. A value the column cannot hold is
                ' rejected at this point, not later when it is read.
                Me(Me.tableProductosFacSinUtilidad.CodItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descrip1() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.Descrip1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descrip1' de la tabla 'ProductosFacSinUtilidad' es DBNull.",  _
                            e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.Descrip1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Marca() As String
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.MarcaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Marca' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.MarcaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Existen() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.ExistenColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Existen' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.ExistenColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Costo() As Decimal
            Get
                Try 
                    ' Costo and Precio are stored independently. The row computes no margin and
                    ' does not check that Precio covers Costo.
                    Return CType(Me(Me.tableProductosFacSinUtilidad.CostoColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Costo' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cantidad() As Decimal
            Get
                Try 
                    ' Decimal allows fractional quantities. The row applies no rounding, and any
                    ' rounding happens wherever Cantidad is assigned.
                    Return CType(Me(Me.tableProductosFacSinUtilidad.CantidadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Precio() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.PrecioColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Precio' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.SubTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotal' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.SubTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Iva() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.IvaColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Iva' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                ' Iva is stored as an amount, not a rate, and setting it leaves Total unchanged.
                Me(Me.tableProductosFacSinUtilidad.IvaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Total() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.TotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writing Total does not check it against SubTotal plus Iva. The caller keeps the
                ' three consistent.
                Me(Me.tableProductosFacSinUtilidad.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PrecioUsd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.PrecioUsdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' The two string pieces are joined at compile time, and the message reads as
                    ' one word, DBNull.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'PrecioUsd' de la tabla 'ProductosFacSinUtilidad' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                ' Writes only the USD price. Precio in local currency keeps its own value.
                Me(Me.tableProductosFacSinUtilidad.PrecioUsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SubTotalUsd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.SubTotalUsdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    ' Split string joined at compile time, the same as the PrecioUsd message.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'SubTotalUsd' de la tabla 'ProductosFacSinUtilidad' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                ' Writes only the USD subtotal. SubTotal is not recalculated.
                Me(Me.tableProductosFacSinUtilidad.SubTotalUsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IvaUsd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.IvaUsdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'IvaUsd' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableProductosFacSinUtilidad.IvaUsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TotalUsd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProductosFacSinUtilidad.TotalUsdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TotalUsd' de la tabla 'ProductosFacSinUtilidad' es DBNull.", e)
                End Try
            End Get
            Set
                ' Writes only the USD total. Total and IvaUsd are left as they were.
                Me(Me.tableProductosFacSinUtilidad.TotalUsdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCodItemNull() As Boolean
            ' DataRow.IsNull checks the current version of the column and is True only for DBNull.
            ' An empty string counts as a value.
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.CodItemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCodItemNull()
            ' After this call the CodItem getter throws until a value is written. An empty string
            ' is a different state and passes IsCodItemNull.
            Me(Me.tableProductosFacSinUtilidad.CodItemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDescrip1Null() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.Descrip1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDescrip1Null()
            Me(Me.tableProductosFacSinUtilidad.Descrip1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsMarcaNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.MarcaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetMarcaNull()
            Me(Me.tableProductosFacSinUtilidad.MarcaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsExistenNull() As Boolean
            ' True only for DBNull. A stock of zero is a value and returns False.
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.ExistenColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetExistenNull()
            ' DBNull here differs from zero: IsExistenNull becomes True and the Existen getter
            ' throws.
            Me(Me.tableProductosFacSinUtilidad.ExistenColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCostoNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.CostoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCostoNull()
            Me(Me.tableProductosFacSinUtilidad.CostoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsCantidadNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.CantidadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetCantidadNull()
            Me(Me.tableProductosFacSinUtilidad.CantidadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrecioNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.PrecioColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrecioNull()
            Me(Me.tableProductosFacSinUtilidad.PrecioColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubTotalNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.SubTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubTotalNull()
            Me(Me.tableProductosFacSinUtilidad.SubTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIvaNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.IvaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIvaNull()
            Me(Me.tableProductosFacSinUtilidad.IvaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.TotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalNull()
            Me(Me.tableProductosFacSinUtilidad.TotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPrecioUsdNull() As Boolean
            ' Tests only the USD price. PrecioUsd can be null while Precio holds a value, and the
            ' reverse is also possible.
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.PrecioUsdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPrecioUsdNull()
            Me(Me.tableProductosFacSinUtilidad.PrecioUsdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSubTotalUsdNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.SubTotalUsdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSubTotalUsdNull()
            ' Clears the ProductosFacSinUtilidad column. The FacturasNotasRow method of the same
            ' name clears a column in a different table.
            Me(Me.tableProductosFacSinUtilidad.SubTotalUsdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsIvaUsdNull() As Boolean
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.IvaUsdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetIvaUsdNull()
            Me(Me.tableProductosFacSinUtilidad.IvaUsdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsTotalUsdNull() As Boolean
            ' Null state is tracked per column, so TotalUsd can be DBNull while Total is set.
            Return Me.IsNull(Me.tableProductosFacSinUtilidad.TotalUsdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetTotalUsdNull()
            Me(Me.tableProductosFacSinUtilidad.TotalUsdColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ComisionServidorRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            ' Cached once for the same reason as in ProductosFacSinUtilidadRow. A builder from
            ' another table type makes this cast throw.
            Me.tableComisionServidor = CType(Me.Table,ComisionServidorDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property NumeroD() As String
            Get
                ' There is no Try here, unlike CodItem below. A DBNull in NumeroD therefore
                ' surfaces as a plain InvalidCastException, not a StrongTypingException, and a
                ' handler that catches only StrongTypingException will not see it.
                Return CType(Me(Me.tableComisionServidor.NumeroDColumn),String)
            End Get
            Set
                Me(Me.tableComisionServidor.NumeroDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodItem() As String
            Get
                Try 
                    Return CType(Me(Me.tableComisionServidor.CodItemColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodItem' de la tabla 'ComisionServidor' es DBNull.", e)
                End Try
            End Get
            Set
                ' Setting CodItem here does not look up or validate the item. Any string the
                ' column accepts is stored.
                Me(Me.tableComisionServidor.CodItemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Cantidad() As Decimal
            Get
                ' Read without a Try, like NumeroD. A DBNull in Cantidad raises
                ' InvalidCastException directly.
                Return CType(Me(Me.tableComisionServidor.CantidadColumn),Decimal)
            End Get
            Set
                Me(Me.tableComisionServidor.CantidadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CodMeca() As String
            Get
                Try 
                    Return CType(Me(Me.tableComisionServidor.CodMecaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CodMeca' de la tabla 'ComisionServidor' es DBNull.", e)
                End Try
            End Get
            Set
                ' CodMeca is not checked against any other table by this row. The column's
                ' constraints are the only check.
                Me(Me.tableComisionServidor.CodMecaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Precio() As Decimal
            Get
                ' Read without a Try. A DBNull in Precio raises InvalidCastException, not
                ' StrongTypingException.
                Return CType(Me(Me.tableComisionServidor.PrecioColumn),Decimal)
            End Get
            Set
                Me(Me.tableComisionServidor.PrecioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Costo() As Decimal
            Get
                ' Read without a Try. A DBNull in Costo raises InvalidCastException directly.
                Return CType(Me(Me.tableComisionServidor.CostoColumn),Decimal)
            End Get
            Set
                Me(Me.tableComisionServidor.CostoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Descrip() As String
            Get
                Try 
                    Return CType(Me(Me.tableComisionServidor.DescripColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Descrip' de la tabla 'ComisionServidor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisionServidor.DescripColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DEsComi() As Short
            Get
                Try 
                    ' The getter expects a value convertible to Short. A DBNull becomes
                    ' StrongTypingException. An out-of-range number raises OverflowException,
                    ' which is not caught here.
                    Return CType(Me(Me.tableComisionServidor.DEsComiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DEsComi' de la tabla 'ComisionServidor' es DBNull.", e)
                End Try
            End Get
            Set
                ' The Short parameter already limits the value to -32768 to 32767 before it
                ' reaches the column.
                Me(Me.tableComisionServidor.DEsComiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MONTO_SERVICIO() As Decimal
            Get
                Try 
                    ' MONTO_SERVICIO is independent of Precio and Cantidad, and setting either of
                    ' those does not change it.
                    Return CType(Me(Me.tableComisionServidor.MONTO_SERVICIOColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'MONTO_SERVICIO' de la tabla 'ComisionServidor' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisionServidor.MONTO_SERVICIOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property COSTO_SERV() As Decimal
            Get
                Try 
                    ' COSTO_SERV is stored apart from Costo, and the row keeps them unrelated.
                    Return CType(Me(Me.tableComisionServidor.COSTO_SERVColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'COSTO_SERV' de la tabla 'ComisionServidor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisionServidor.COSTO_SERVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property EsPorComi() As Short
            Get
                Try 
                    ' Same conversion rules as DEsComi. Only an InvalidCastException is rewrapped.
                    Return CType(Me(Me.tableComisionServidor.EsPorComiColumn),Short)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'EsPorComi' de la tabla 'ComisionServidor' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableComisionServidor.EsPorComiColumn) = value
            End Set
        End Property
    End Class
    
End Class
