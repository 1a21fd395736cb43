' Reads and writes product rows of the SAPROD table through a typed
' ReposicionInventarioAnualDataTable, renaming Existen to stockAct and Pedido to EnTransito on the
' way in and back on the way out. The adapter, connection and command array are created lazily on
' first use, and the connection comes from the ServerDsDsIp application setting. Fill and GetData
' run the single SELECT. The Update overloads send pending DataRow changes through the adapter's
' insert, update and delete commands. Insert, Update and Delete with scalar arguments fill those
' same commands' parameters by position and run them directly.
Namespace DsDatosTableAdapters
    
    ''' <summary>
    ''' Table adapter for the ReposicionInventarioAnual table. The component attributes let
    ''' design-time data tooling find it and list its Fill, GetData, Insert, Update and Delete
    ''' methods as data-object operations. The calculated columns VtaDia, Categoria, stockMin,
    ''' stockMax and stockIdeal come back from the database only as empty-string literals and are
    ''' never written. Any values they hold must be computed by callers after Fill.
    ''' </summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class ReposicionInventarioAnualTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        ''' <summary>
        ''' Created on first read of Adapter. Holds the column mappings and the insert, update and
        ''' delete commands. Its SelectCommand is reassigned on each Fill or GetData.
        ''' </summary>
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        ''' <summary>
        ''' Stays Nothing until Connection is first read or set. Every command built here shares
        ''' this one instance, so opening or closing it affects all of them.
        ''' </summary>
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        ''' <summary>
        ''' Last transaction given through Transaction. It is applied to commands only when the
        ''' setter runs, so commands created afterwards do not pick it up automatically.
        ''' </summary>
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        ''' <summary>
        ''' Holds one SELECT command at index 0, built lazily by InitCommandCollection.
        ''' </summary>
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        ''' <summary>
        ''' When True, Fill empties the target table first, so reloading replaces rows instead of
        ''' merging into them.
        ''' </summary>
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' Defaults to clearing the table on Fill, so repeated Fill calls on the same table do
            ' not pile up rows.
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
                ' Lazy creation means the commands and their parameters exist only after this
                ' first access. Insert, Update and Delete all go through this property, so they
                ' never see a Nothing adapter.
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
            Get
                ' Created from application settings on first use unless a caller has already
                ' assigned a connection.
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                ' Stored first so that, if reading Adapter below triggers InitAdapter, the new
                ' commands are built with this new connection rather than the setting-based one.
                Me._connection = value
                ' Each command keeps its own Connection reference, so all of them must be
                ' repointed here. Otherwise some statements would still run against the old
                ' connection.
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
                ' Reading CommandCollection may build the SELECT command, which takes its
                ' connection from the already-updated field.
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    If (Not (Me.CommandCollection(i)) Is Nothing) Then
                        CType(Me.CommandCollection(i),Global.System.Data.SqlClient.SqlCommand).Connection = value
                    End If
                    i = (i + 1)
                Loop
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
            Get
                Return Me._transaction
            End Get
            Set
                ' Enlisting commands in a transaction only works if Connection was set to that
                ' transaction's connection beforehand. This setter does not change connections
                ' itself.
                Me._transaction = value
                Dim i As Integer = 0
                ' No Nothing check is needed here, because InitCommandCollection fills every slot
                ' of the array.
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
                ' Adapter is lazily built and never returns Nothing, so in practice only the
                ' command checks matter. Reading it here may create the adapter just to attach the
                ' transaction.
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                    Me.Adapter.DeleteCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                    Me.Adapter.InsertCommand.Transaction = Me._transaction
                End If
                If ((Not (Me.Adapter) Is Nothing)  _
                            AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                    Me.Adapter.UpdateCommand.Transaction = Me._transaction
                End If
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
            Get
                ' Built once and then reused. Later changes to Connection or Transaction are
                ' pushed into this cached array by those setters.
                If (Me._commandCollection Is Nothing) Then
                    Me.InitCommandCollection
                End If
                Return Me._commandCollection
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitAdapter()
            ' Sets up the full write path. It maps the result-set columns onto the typed table and
            ' builds parameterized DELETE, INSERT and UPDATE statements whose parameter order the
            ' scalar Insert, Update and Delete methods below rely on by index.
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping
            ' The mapping's source name is the default name the adapter gives the first result
            ' set, so Fill results land in the ReposicionInventarioAnual table. Every column
            ' mapping is one-to-one by name, because the SELECT already aliases database columns
            ' to the typed names.
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "ReposicionInventarioAnual"
            tableMapping.ColumnMappings.Add("CodProd", "CodProd")
            tableMapping.ColumnMappings.Add("Descrip", "Descrip")
            tableMapping.ColumnMappings.Add("Refere", "Refere")
            tableMapping.ColumnMappings.Add("stockAct", "stockAct")
            tableMapping.ColumnMappings.Add("CostAct", "CostAct")
            tableMapping.ColumnMappings.Add("VtaDia", "VtaDia")
            tableMapping.ColumnMappings.Add("Categoria", "Categoria")
            tableMapping.ColumnMappings.Add("stockMin", "stockMin")
            tableMapping.ColumnMappings.Add("stockMax", "stockMax")
            tableMapping.ColumnMappings.Add("EnTransito", "EnTransito")
            tableMapping.ColumnMappings.Add("stockIdeal", "stockIdeal")
            Me._adapter.TableMappings.Add(tableMapping)
            ' The delete uses optimistic concurrency. A row is removed only if every original
            ' value still matches, so a row changed by someone else since it was read matches
            ' nothing and zero rows are reported as affected.
            Me._adapter.DeleteCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.DeleteCommand.Connection = Me.Connection
            ' Each nullable text column uses an IsNull flag. For example, with an original Descrip
            ' of Nothing, @IsNull_Descrip is 1 and the first branch matches a NULL column. With
            ' "ABC", the flag is 0 and only Descrip = 'ABC' can match, because comparing with NULL
            ' is never true.
            Me._adapter.DeleteCommand.CommandText = "DELETE FROM [SAPROD] WHERE (([CodProd] = @Original_CodProd) AND ((@IsNull_Descrip" & _
                " = 1 AND [Descrip] IS NULL) OR ([Descrip] = @Original_Descrip)) AND ((@IsNull_Ref" & _
                "ere = 1 AND [Refere] IS NULL) OR ([Refere] = @Original_Refere)) AND ([Existen] = " & _
                "@Original_stockAct) AND ([CostAct] = @Original_CostAct) AND ([Pedido] = @Origina" & _
                "l_EnTransito))"
            Me._adapter.DeleteCommand.CommandType = Global.System.Data.CommandType.Text
            ' Eight parameters, indexes 0 to 7, in this exact order. Delete below assigns values
            ' by these positions, so reordering here would silently bind values to the wrong
            ' columns.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodProd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' The flag parameter has sourceColumnNullMapping set to True. During adapter updates,
            ' it receives 1 when the row's original Descrip is null and 0 otherwise.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descrip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Refere", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Refere", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Refere", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Refere", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Decimal parameters are declared with precision 28 and scale 4. The original stock,
            ' cost and in-transit values must compare equal to what is stored in Existen, CostAct
            ' and Pedido.
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_stockAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "stockAct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CostAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "CostAct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnTransito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "EnTransito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            ' Writes only the six stored columns. The calculated columns have no database
            ' counterpart and are not written.
            Me._adapter.InsertCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.InsertCommand.Connection = Me.Connection
            ' The trailing SELECT returns the stored row with the same aliases as Fill, looked up
            ' by the new @CodProd. The adapter can then refresh the inserted DataRow with database
            ' values.
            Me._adapter.InsertCommand.CommandText = "INSERT INTO [SAPROD] ([CodProd], [Descrip], [Refere], [Existen], [CostAct], [Pedi"& _
                "do]) VALUES (@CodProd, @Descrip, @Refere, @stockAct, @CostAct, @EnTransito);"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELE"& _
                "CT CodProd, Descrip, Refere, Existen AS stockAct, CostAct, '' AS VtaDia, '' AS C"& _
                "ategoria, '' AS stockMin, '' AS stockMax, Pedido AS EnTransito, '' AS stockIdeal"& _
                " FROM SAPROD WHERE (CodProd = @CodProd)"
            Me._adapter.InsertCommand.CommandType = Global.System.Data.CommandType.Text
            ' Six parameters, indexes 0 to 5, bound to the Current row version. Insert below fills
            ' them by these positions.
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodProd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Refere", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Refere", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@stockAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "stockAct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "CostAct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnTransito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "EnTransito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' Combines the new values in SET with the same all-original-values WHERE used by the
            ' delete. If another user changed the row in between, nothing is updated.
            Me._adapter.UpdateCommand = New Global.System.Data.SqlClient.SqlCommand
            Me._adapter.UpdateCommand.Connection = Me.Connection
            ' CodProd itself can be changed, because the WHERE finds the row by @Original_CodProd.
            ' The trailing SELECT then looks up the row by the new @CodProd so the refreshed
            ' values belong to the renamed row.
            Me._adapter.UpdateCommand.CommandText = "UPDATE [SAPROD] SET [CodProd] = @CodProd, [Descrip] = @Descrip, [Refere] = @Refere"& _
                ", [Existen] = @stockAct, [CostAct] = @CostAct, [Pedido] = @EnTransito WHERE (([C"& _
                "odProd] = @Original_CodProd) AND ((@IsNull_Descrip = 1 AND [Descrip] IS NULL) OR"& _
                " ([Descrip] = @Original_Descrip)) AND ((@IsNull_Refere = 1 AND [Refere] IS NULL)"& _
                " OR ([Refere] = @Original_Refere)) AND ([Existen] = @Original_stockAct) AND ([Co"& _
                "stAct] = @Original_CostAct) AND ([Pedido] = @Original_EnTransito));"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"SELECT Co"& _
                "dProd, Descrip, Refere, Existen AS stockAct, CostAct, '' AS VtaDia, '' AS Catego"& _
                "ria, '' AS stockMin, '' AS stockMax, Pedido AS EnTransito, '' AS stockIdeal FROM "& _
                "SAPROD WHERE (CodProd = @CodProd)"
            Me._adapter.UpdateCommand.CommandType = Global.System.Data.CommandType.Text
            ' Indexes 0 to 5 hold new values from the Current version. Indexes 6 to 13 hold
            ' original values and null flags, matching the order the scalar Update overload
            ' assigns.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CodProd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Descrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Refere", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Refere", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@stockAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "stockAct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@CostAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "CostAct", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@EnTransito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "EnTransito", Global.System.Data.DataRowVersion.Current, false, Nothing, "", "", ""))
            ' From here on, parameters read the Original row version. During adapter updates, the
            ' WHERE clause therefore compares against the values as they were loaded.
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CodProd", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "CodProd", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Descrip", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Descrip", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Descrip", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@IsNull_Refere", Global.System.Data.SqlDbType.Int, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Refere", Global.System.Data.DataRowVersion.Original, true, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_Refere", Global.System.Data.SqlDbType.VarChar, 0, Global.System.Data.ParameterDirection.Input, 0, 0, "Refere", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_stockAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "stockAct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_CostAct", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "CostAct", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.SqlClient.SqlParameter("@Original_EnTransito", Global.System.Data.SqlDbType.Decimal, 0, Global.System.Data.ParameterDirection.Input, 28, 4, "EnTransito", Global.System.Data.DataRowVersion.Original, false, Nothing, "", "", ""))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            ' The connection is only constructed here, not opened. Fill and the scalar methods
            ' open and close it as needed.
            Me._connection = New Global.System.Data.SqlClient.SqlConnection
            ' Reads the connection string from the application's settings.
            Me._connection.ConnectionString = Global.SolreRel.My.MySettings.Default.ServerDsDsIp
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            ' An array of length one. Index 0 is the only query this adapter offers.
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand
            Me._commandCollection(0).Connection = Me.Connection
            ' Reads every SAPROD row with no filter. Existen becomes stockAct, Pedido becomes
            ' EnTransito, and the five calculated columns are returned as empty strings.
            Me._commandCollection(0).CommandText = "SELECT        CodProd, Descrip, Refere, Existen AS stockAct, CostAct, '' AS VtaDi"& _
                "a,'' as Categoria, '' AS stockMin, '' AS stockMax, Pedido AS EnTransito, '' As s"& _
                "tockIdeal"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SAPROD"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        ''' <summary>
        ''' Loads all rows into an existing table and returns the number of rows added. With
        ''' ClearBeforeFill left True, the table holds only the fresh result afterwards.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDatos.ReposicionInventarioAnualDataTable) As Integer
            ' SelectCommand is reassigned on every call, so the adapter always runs the single
            ' query from CommandCollection.
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            ' The adapter opens a closed connection for the duration of the read and closes it
            ' again afterwards.
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        ''' <summary>
        ''' Returns a new table holding all rows. Because the table is new, ClearBeforeFill has no
        ''' effect here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsDatos.ReposicionInventarioAnualDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDatos.ReposicionInventarioAnualDataTable = New DsDatos.ReposicionInventarioAnualDataTable
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
        
        ''' <summary>
        ''' Sends every added, modified and deleted row in the table to the database using the
        ''' matching command. Rows count as modified or deleted only if they have a pending change
        ''' since the last AcceptChanges. The return value is the total rows affected. When an
        ''' update or delete affects zero rows because of a concurrency mismatch, the adapter raises
        ''' a concurrency error instead of skipping the row.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataTable As DsDatos.ReposicionInventarioAnualDataTable) As Integer
            Return Me.Adapter.Update(dataTable)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataSet As DsDatos) As Integer
            ' Works on the ReposicionInventarioAnual table inside the given dataset. The table
            ' mapping set in InitAdapter lines up its columns with the command parameters.
            Return Me.Adapter.Update(dataSet, "ReposicionInventarioAnual")
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRow As Global.System.Data.DataRow) As Integer
            ' Wraps the single row in a one-element array so the same adapter path handles it as
            ' for several rows.
            Return Me.Adapter.Update(New Global.System.Data.DataRow() {dataRow})
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
        Public Overloads Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            ' Rows may come from any table, but their columns must carry the names the command
            ' parameters use as source columns, or binding fails.
            Return Me.Adapter.Update(dataRows)
        End Function
        
        ''' <summary>
        ''' Deletes one row by its original values without going through a DataTable. It returns 0
        ''' when the row no longer matches, for example because its stock or cost has changed since
        ''' it was read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Delete, true)>  _
        Public Overloads Overridable Function Delete(ByVal Original_CodProd As String, ByVal Original_Descrip As String, ByVal Original_Refere As String, ByVal Original_stockAct As Decimal, ByVal Original_CostAct As Decimal, ByVal Original_EnTransito As Decimal) As Integer
            ' CodProd is the match key and has no null branch in the WHERE, so Nothing is rejected
            ' before any parameter is set.
            If (Original_CodProd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodProd")
            Else
                Me.Adapter.DeleteCommand.Parameters(0).Value = CType(Original_CodProd,String)
            End If
            ' Sets the IsNull flag and value pair described in InitAdapter. Passing Nothing
            ' targets rows whose Descrip is NULL, not rows with an empty string.
            If (Original_Descrip Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(1).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(2).Value = CType(Original_Descrip,String)
            End If
            ' Refere follows the same flag-and-value rule, using parameters 3 and 4.
            If (Original_Refere Is Nothing) Then
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(1,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.DeleteCommand.Parameters(3).Value = CType(0,Object)
                Me.Adapter.DeleteCommand.Parameters(4).Value = CType(Original_Refere,String)
            End If
            ' The decimal originals have no null form. A row whose Existen, CostAct or Pedido is
            ' NULL can never match here.
            Me.Adapter.DeleteCommand.Parameters(5).Value = CType(Original_stockAct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(6).Value = CType(Original_CostAct,Decimal)
            Me.Adapter.DeleteCommand.Parameters(7).Value = CType(Original_EnTransito,Decimal)
            ' The state is remembered so the finally block restores it. A connection the caller
            ' had already opened, for example one tied to a transaction, is left open.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.DeleteCommand.Connection.State
            ' Tests the Open bit, so a connection that is already open is not opened a second
            ' time.
            If ((Me.Adapter.DeleteCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.DeleteCommand.Connection.Open
            End If
            ' Try/Finally closes a connection this method opened even if the statement fails. The
            ' database exception still reaches the caller.
            Try 
                Dim returnValue As Integer = Me.Adapter.DeleteCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Closes only when the connection was Closed before the call. Any other earlier
                ' state leaves it as it is now.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.DeleteCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Adds one product row and returns the rows affected by the INSERT. Only the six stored
        ''' columns are given. The calculated ones cannot be supplied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Insert, true)>  _
        Public Overloads Overridable Function Insert(ByVal CodProd As String, ByVal Descrip As String, ByVal Refere As String, ByVal stockAct As Decimal, ByVal CostAct As Decimal, ByVal EnTransito As Decimal) As Integer
            ' CodProd is required. Descrip and Refere may be Nothing, which stores NULL through
            ' DBNull.
            If (CodProd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodProd")
            Else
                Me.Adapter.InsertCommand.Parameters(0).Value = CType(CodProd,String)
            End If
            ' Nothing becomes DBNull, so the column is stored as NULL rather than as an empty
            ' string.
            If (Descrip Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(1).Value = CType(Descrip,String)
            End If
            If (Refere Is Nothing) Then
                Me.Adapter.InsertCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.InsertCommand.Parameters(2).Value = CType(Refere,String)
            End If
            ' Positions 3 to 5 bind to Existen, CostAct and Pedido in the INSERT column list, so
            ' the stockAct value ends up in Existen.
            Me.Adapter.InsertCommand.Parameters(3).Value = CType(stockAct,Decimal)
            Me.Adapter.InsertCommand.Parameters(4).Value = CType(CostAct,Decimal)
            Me.Adapter.InsertCommand.Parameters(5).Value = CType(EnTransito,Decimal)
            ' Uses the same open-if-needed and close-if-opened pattern as Delete.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.InsertCommand.Connection.State
            If ((Me.Adapter.InsertCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.InsertCommand.Connection.Open
            End If
            Try 
                ' Runs the INSERT and its trailing SELECT as one batch. The SELECT's result rows
                ' are discarded by ExecuteNonQuery.
                Dim returnValue As Integer = Me.Adapter.InsertCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Leaves a caller-opened connection untouched so several calls can share it, for
                ' instance inside a transaction.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.InsertCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Updates one row by its original values and returns 0 if it changed meanwhile. The first
        ''' six arguments are the new values and the last six are the originals. It can rename
        ''' CodProd when the new and original codes differ.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal CodProd As String, ByVal Descrip As String, ByVal Refere As String, ByVal stockAct As Decimal, ByVal CostAct As Decimal, ByVal EnTransito As Decimal, ByVal Original_CodProd As String, ByVal Original_Descrip As String, ByVal Original_Refere As String, ByVal Original_stockAct As Decimal, ByVal Original_CostAct As Decimal, ByVal Original_EnTransito As Decimal) As Integer
            ' The new CodProd fills position 0, used in SET and in the trailing SELECT. Nothing is
            ' rejected.
            If (CodProd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("CodProd")
            Else
                Me.Adapter.UpdateCommand.Parameters(0).Value = CType(CodProd,String)
            End If
            ' A Nothing Descrip or Refere writes NULL into the column.
            If (Descrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(1).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(1).Value = CType(Descrip,String)
            End If
            If (Refere Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(2).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(2).Value = CType(Refere,String)
            End If
            Me.Adapter.UpdateCommand.Parameters(3).Value = CType(stockAct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(4).Value = CType(CostAct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(5).Value = CType(EnTransito,Decimal)
            ' The original key fills position 6 and also cannot be Nothing, since it alone locates
            ' the row.
            If (Original_CodProd Is Nothing) Then
                Throw New Global.System.ArgumentNullException("Original_CodProd")
            Else
                Me.Adapter.UpdateCommand.Parameters(6).Value = CType(Original_CodProd,String)
            End If
            ' Original Descrip and Refere use the flag-and-value pairs at positions 7 and 8 and at
            ' 9 and 10. Nothing means the stored value must currently be NULL.
            If (Original_Descrip Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(7).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(8).Value = CType(Original_Descrip,String)
            End If
            If (Original_Refere Is Nothing) Then
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(1,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = Global.System.DBNull.Value
            Else
                Me.Adapter.UpdateCommand.Parameters(9).Value = CType(0,Object)
                Me.Adapter.UpdateCommand.Parameters(10).Value = CType(Original_Refere,String)
            End If
            ' Positions 11 to 13 must equal the stored Existen, CostAct and Pedido exactly,
            ' otherwise zero rows are updated.
            Me.Adapter.UpdateCommand.Parameters(11).Value = CType(Original_stockAct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(12).Value = CType(Original_CostAct,Decimal)
            Me.Adapter.UpdateCommand.Parameters(13).Value = CType(Original_EnTransito,Decimal)
            ' Uses the same open-if-needed and close-if-opened pattern as Delete and Insert.
            Dim previousConnectionState As Global.System.Data.ConnectionState = Me.Adapter.UpdateCommand.Connection.State
            If ((Me.Adapter.UpdateCommand.Connection.State And Global.System.Data.ConnectionState.Open)  _
                        <> Global.System.Data.ConnectionState.Open) Then
                Me.Adapter.UpdateCommand.Connection.Open
            End If
            Try 
                ' The count reflects the UPDATE statement. A result of 0 signals that the original
                ' values no longer matched.
                Dim returnValue As Integer = Me.Adapter.UpdateCommand.ExecuteNonQuery
                Return returnValue
            Finally
                ' Restores a connection this call opened to the Closed state and leaves one opened
                ' by the caller open.
                If (previousConnectionState = Global.System.Data.ConnectionState.Closed) Then
                    Me.Adapter.UpdateCommand.Connection.Close
                End If
            End Try
        End Function
        
        ''' <summary>
        ''' Overload without a new CodProd, for updates that keep the key. It forwards to the full
        ''' Update.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Update, true)>  _
        Public Overloads Overridable Function Update(ByVal Descrip As String, ByVal Refere As String, ByVal stockAct As Decimal, ByVal CostAct As Decimal, ByVal EnTransito As Decimal, ByVal Original_CodProd As String, ByVal Original_Descrip As String, ByVal Original_Refere As String, ByVal Original_stockAct As Decimal, ByVal Original_CostAct As Decimal, ByVal Original_EnTransito As Decimal) As Integer
            ' Original_CodProd is passed twice, as the new value and as the original. For example,
            ' a call for product "P1" sets CodProd = 'P1' on the row whose CodProd is 'P1', so the
            ' key never changes.
            Return Me.Update(Original_CodProd, Descrip, Refere, stockAct, CostAct, EnTransito, Original_CodProd, Original_Descrip, Original_Refere, Original_stockAct, Original_CostAct, Original_EnTransito)
        End Function
    End Class
    
End Namespace
