' Reads sales lines from the invoice tables in SQL Server and loads them into the typed
' ProductosFacInstancias table, summed per document and item. The Adapter, Connection and
' CommandCollection properties each build their object the first time they are read. Whichever
' member is touched first starts a chain: building the command reads Connection, which creates a
' connection from application settings. Fill and GetData both point the adapter's SelectCommand at
' the single stored query before filling. Setting Connection or Transaction pushes the new value
' into every existing command so they stay in step.
Namespace DsDatosTableAdapters
<Global.System.ComponentModel.DesignerCategoryAttribute("code"), _
 Global.System.ComponentModel.ToolboxItem(True), _
 Global.System.ComponentModel.DataObjectAttribute(True), _
 Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner" & _
    ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"), _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")> _
Public Class ProductosFacInstanciasTableAdapter
    Inherits Global.System.ComponentModel.Component

    ''' <summary>
    ''' Created by InitAdapter on first use; it holds only the table mapping, and its SelectCommand
    ''' is assigned on each Fill or GetData call.
    ''' </summary>
    Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter

    ''' <summary>
    ''' Shared by every command; it stays Nothing until it is first read or assigned, and a read
    ''' then builds one from settings.
    ''' </summary>
    Private _connection As Global.System.Data.SqlClient.SqlConnection

    ''' <summary>
    ''' The Transaction setter applies this to all commands; no member here begins, commits or rolls
    ''' it back.
    ''' </summary>
    Private _transaction As Global.System.Data.SqlClient.SqlTransaction

    ''' <summary>
    ''' Holds exactly one command, the aggregate SELECT at index 0, built the first time
    ''' CommandCollection is read.
    ''' </summary>
    Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand

    ''' <summary>
    ''' When True, Fill empties the target table first, so repeated fills replace rows rather than
    ''' add to them.
    ''' </summary>
    Private _clearBeforeFill As Boolean

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Sub New()
        MyBase.New()
        ' By default each Fill replaces the rows; callers that want to accumulate results set this
        ' to False.
        Me.ClearBeforeFill = True
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
        Get
            ' Because both fill methods go through this property, the table mapping always exists
            ' before any fill runs.
            If (Me._adapter Is Nothing) Then
                Me.InitAdapter()
            End If
            Return Me._adapter
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Property Connection() As Global.System.Data.SqlClient.SqlConnection
        Get
            ' The getter never returns Nothing while _connection is unset, because it creates the
            ' settings-based connection here.
            If (Me._connection Is Nothing) Then
                Me.InitConnection()
            End If
            Return Me._connection
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlConnection)
            ' Stored first so that, if the command collection gets built during this setter,
            ' InitCommandCollection reads back this new connection.
            Me._connection = value
            ' InitAdapter sets no insert, delete or update command, so these branches act only
            ' when other code has assigned them.
            If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                Me.Adapter.InsertCommand.Connection = value
            End If
            If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                Me.Adapter.DeleteCommand.Connection = value
            End If
            If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                Me.Adapter.UpdateCommand.Connection = value
            End If
            ' Reading CommandCollection here builds the commands if needed; each non-null command
            ' is then moved to the new connection.
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                If (Not (Me.CommandCollection(i)) Is Nothing) Then
                    CType(Me.CommandCollection(i), Global.System.Data.SqlClient.SqlCommand).Connection = value
                End If
                i = (i + 1)
            Loop
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Friend Property Transaction() As Global.System.Data.SqlClient.SqlTransaction
        Get
            Return Me._transaction
        End Get
        Set(ByVal value As Global.System.Data.SqlClient.SqlTransaction)
            ' Every command joins the same transaction, and assigning Nothing detaches them all.
            Me._transaction = value
            Dim i As Integer = 0
            Do While (i < Me.CommandCollection.Length)
                Me.CommandCollection(i).Transaction = Me._transaction
                i = (i + 1)
            Loop
            ' The Adapter getter creates the adapter on demand, so this check never fails; only
            ' the command checks matter.
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.DeleteCommand) Is Nothing)) Then
                Me.Adapter.DeleteCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.InsertCommand) Is Nothing)) Then
                Me.Adapter.InsertCommand.Transaction = Me._transaction
            End If
            If ((Not (Me.Adapter) Is Nothing) _
                        AndAlso (Not (Me.Adapter.UpdateCommand) Is Nothing)) Then
                Me.Adapter.UpdateCommand.Transaction = Me._transaction
            End If
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Protected ReadOnly Property CommandCollection() As Global.System.Data.SqlClient.SqlCommand()
        Get
            ' The SELECT text is built once and reused for every fill.
            If (Me._commandCollection Is Nothing) Then
                Me.InitCommandCollection()
            End If
            Return Me._commandCollection
        End Get
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Public Property ClearBeforeFill() As Boolean
        Get
            Return Me._clearBeforeFill
        End Get
        Set(ByVal value As Boolean)
            Me._clearBeforeFill = value
        End Set
    End Property

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitAdapter()
        ' No insert, update or delete command is created, so the adapter can only read.
        Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
        Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
        ' "Table" is the name the adapter gives the first result set, and this mapping routes it
        ' to the ProductosFacInstancias table.
        tableMapping.SourceTable = "Table"
        tableMapping.DataSetTable = "ProductosFacInstancias"
        ' Each entry pairs a query alias with the column of the same name; renaming an alias in
        ' the SQL needs a matching change here and in the typed table.
        tableMapping.ColumnMappings.Add("CodItem", "CodItem")
        tableMapping.ColumnMappings.Add("Descrip1", "Descrip1")
        tableMapping.ColumnMappings.Add("Precio", "Precio")
        tableMapping.ColumnMappings.Add("Cantidad", "Cantidad")
        tableMapping.ColumnMappings.Add("TotalUsd", "TotalUsd")
        tableMapping.ColumnMappings.Add("UtilidadUsd", "UtilidadUsd")
        tableMapping.ColumnMappings.Add("Instancia", "Instancia")
        tableMapping.ColumnMappings.Add("Marca", "Marca")
        tableMapping.ColumnMappings.Add("Existen", "Existen")
        tableMapping.ColumnMappings.Add("SubTotal", "SubTotal")
        tableMapping.ColumnMappings.Add("Iva", "Iva")
        tableMapping.ColumnMappings.Add("Total", "Total")
        tableMapping.ColumnMappings.Add("PrecioUsd", "PrecioUsd")
        tableMapping.ColumnMappings.Add("SubTotalUsd", "SubTotalUsd")
        tableMapping.ColumnMappings.Add("IvaUsd", "IvaUsd")
        tableMapping.ColumnMappings.Add("Utilidad", "Utilidad")
        tableMapping.ColumnMappings.Add("Costo", "Costo")
        tableMapping.ColumnMappings.Add("PUtilidad", "PUtilidad")
        Me._adapter.TableMappings.Add(tableMapping)
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitConnection()
        Me._connection = New Global.System.Data.SqlClient.SqlConnection()
        ' The connection string comes from the ServerDsDsIp application setting; the connection is
        ' not opened here.
        Me._connection.ConnectionString = My.MySettings.Default.ServerDsDsIp
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")> _
    Private Sub InitCommandCollection()
        ' An array with upper bound 0, so it has one element.
        Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
        Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
        Me._commandCollection(0).Connection = Me.Connection
        ' Joins each item line to its document header, its product or service record, and a
        ' SAINSTA description reached through whichever of the two matched. It keeps only active
        ' items, document types A to D and lines with positive TotalItem. Grouping by document
        ' type and number plus item gives one row per item per document. Each sum is multiplied by
        ' Signo, so a line with Signo -1 subtracts. The USD columns divide by the document's
        ' Factor, and everything is rounded to 2 places. Example: TotalItem 100, MtoTax 16, Factor
        ' 40 and Signo 1 give Total 116 and TotalUsd 2.9. PUtilidad is always the text '0', and
        ' rows are ordered by largest Cantidad.
        Me._commandCollection(0).CommandText = "SELECT IsNull(SAITEMFAC.CodItem,'') As CodItem,IsNull(SAITEMFAC.Descrip1,'') As D" & _
            "escrip1,IsNull(SAPROD.Marca,'') As Marca,IsNull(SAPROD.Existen,0) As Existen,rou" & _
            "nd(IsNull(SUM(SAITEMFAC.Costo * SAITEMFAC.Signo),0),2) as Costo,round(IsNull(SUM" & _
            "(SAITEMFAC.Cantidad * SAITEMFAC.Signo),0),2) as Cantidad,round(IsNull(SUM(SAITEMF" & _
            "AC.Precio * SAITEMFAC.Signo),0),2) as Precio,round(IsNull(SUM(SAITEMFAC.TotalIte" & _
            "m * SAITEMFAC.Signo),0),2) as SubTotal,round(IsNull(SUM(SAITEMFAC.MtoTax * SAITE" & _
            "MFAC.Signo),0),2) as Iva,round(IsNull(SUM((SAITEMFAC.TotalItem + SAITEMFAC.MtoTa" & _
            "x) * SAITEMFAC.Signo),0),2) as Total,round(IsNull(SUM((SAITEMFAC.Precio / SAFACT." & _
            "Factor) * SAITEMFAC.Signo),0),2) as PrecioUsd,round(IsNull(SUM((SAITEMFAC.TotalI" & _
            "tem / SAFACT.Factor) * SAITEMFAC.Signo),0),2) as SubTotalUsd,round(IsNull(SUM((S" & _
            "AITEMFAC.MtoTax / SAFACT.Factor) * SAITEMFAC.Signo),0),2) as IvaUsd,round(IsNull" & _
            "(SUM(((SAITEMFAC.TotalItem + SAITEMFAC.MtoTax) / SAFACT.Factor) * SAITEMFAC.Sign" & _
            "o),0),2) as TotalUsd,round(IsNull(((SUM((SAITEMFAC.TotalItem) * SAFACT.Signo))-((" & _
            "SAITEMFAC.Costo)*(SUM(SAITEMFAC.Cantidad * SAFACT.Signo)))),0),2) as Utilidad, r" & _
            "ound(IsNull(((SUM((SAITEMFAC.TotalItem/SAFACT.Factor) * SAFACT.Signo))-((SAITEMFA" & _
            "C.Costo/SAFACT.Factor)*(SUM(SAITEMFAC.Cantidad * SAFACT.Signo)))),0),2) as Utili" & _
            "dadUsd,'0' as PUtilidad, IsNull(SAINSTA.Descrip,'') as Instancia FROM SAITEMFAC " & _
            "INNER JOIN SAFACT ON (SAITEMFAC.TipoFac=SAFACT.TipoFac AND SAITEMFAC.NumeroD = SA" & _
            "FACT.NumeroD) LEFT JOIN SAPROD ON (SAPROD.CodProd=SAITEMFAC.CodItem) LEFT JOIN S" & _
            "ASERV ON (SASERV.CodServ=SAITEMFAC.CodItem) LEFT JOIN SAINSTA ON (SAINSTA.CodIns" & _
            "t=SAPROD.CodInst OR SAINSTA.CodInst=SASERV.CodInst) WHERE (SAPROD.Activo='1' OR " & _
            "SASERV.Activo='1') AND  SAITEMFAC.TipoFac IN ('A','B','C','D')  AND SAITEMFAC.To" & _
            "talItem > 0  group by SAITEMFAC.TipoFac,SAITEMFAC.NumeroD,SAITEMFAC.CodItem,SAIT" & _
            "EMFAC.Descrip1,SAPROD.Marca,SAPROD.Existen,SAITEMFAC.EsServ,SAITEMFAC.Costo,SAFA" & _
            "CT.Factor,SAINSTA.Descrip  order by Cantidad Desc "
        Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
    End Sub

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, True)> _
    Public Overloads Overridable Function Fill(ByVal dataTable As DsDatos.ProductosFacInstanciasDataTable) As Integer
        ' Set to the stored query on every call, because the adapter has no select command of its
        ' own.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        ' With ClearBeforeFill False, the existing rows are kept and the new ones are added to
        ' them.
        If (Me.ClearBeforeFill = True) Then
            dataTable.Clear()
        End If
        ' The adapter opens the connection if it is closed and closes it afterwards; the returned
        ' value is the number of rows added.
        Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
        Return returnValue
    End Function

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"), _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"), _
     Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], True)> _
    Public Overloads Overridable Function GetData() As DsDatos.ProductosFacInstanciasDataTable
        ' Runs the same query as Fill but into a new table each call, so ClearBeforeFill has no
        ' effect here.
        Me.Adapter.SelectCommand = Me.CommandCollection(0)
        Dim dataTable As DsDatos.ProductosFacInstanciasDataTable = New DsDatos.ProductosFacInstanciasDataTable()
        Me.Adapter.Fill(dataTable)
        Return dataTable
    End Function
End Class
End Namespace
