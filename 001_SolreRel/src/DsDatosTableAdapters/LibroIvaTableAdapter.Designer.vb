Namespace DsDatosTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true),  _
     Global.System.ComponentModel.DataObjectAttribute(true),  _
     Global.System.ComponentModel.DesignerAttribute("Microsoft.VSDesigner.DataSource.Design.TableAdapterDesigner, Microsoft.VSDesigner"& _ 
        ", Version=10.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a"),  _
     Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter")>  _
    Public Class LibroIvaTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.SqlClient.SqlDataAdapter
        
        Private _connection As Global.System.Data.SqlClient.SqlConnection
        
        Private _transaction As Global.System.Data.SqlClient.SqlTransaction
        
        Private _commandCollection() As Global.System.Data.SqlClient.SqlCommand
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Friend ReadOnly Property Adapter() As Global.System.Data.SqlClient.SqlDataAdapter
            Get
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
                If (Me._connection Is Nothing) Then
                    Me.InitConnection
                End If
                Return Me._connection
            End Get
            Set
                Me._connection = value
                If (Not (Me.Adapter.InsertCommand) Is Nothing) Then
                    Me.Adapter.InsertCommand.Connection = value
                End If
                If (Not (Me.Adapter.DeleteCommand) Is Nothing) Then
                    Me.Adapter.DeleteCommand.Connection = value
                End If
                If (Not (Me.Adapter.UpdateCommand) Is Nothing) Then
                    Me.Adapter.UpdateCommand.Connection = value
                End If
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
                Me._transaction = value
                Dim i As Integer = 0
                Do While (i < Me.CommandCollection.Length)
                    Me.CommandCollection(i).Transaction = Me._transaction
                    i = (i + 1)
                Loop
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
            Me._adapter = New Global.System.Data.SqlClient.SqlDataAdapter()
            Dim tableMapping As Global.System.Data.Common.DataTableMapping = New Global.System.Data.Common.DataTableMapping()
            tableMapping.SourceTable = "Table"
            tableMapping.DataSetTable = "LibroIva"
            tableMapping.ColumnMappings.Add("TipoReg", "TipoReg")
            tableMapping.ColumnMappings.Add("CodSucu", "CodSucu")
            tableMapping.ColumnMappings.Add("Tipo", "Tipo")
            tableMapping.ColumnMappings.Add("FechaEmision", "FechaEmision")
            tableMapping.ColumnMappings.Add("FechaFactura", "FechaFactura")
            tableMapping.ColumnMappings.Add("FechaT", "FechaT")
            tableMapping.ColumnMappings.Add("RifCliente", "RifCliente")
            tableMapping.ColumnMappings.Add("NroImprFiscal", "NroImprFiscal")
            tableMapping.ColumnMappings.Add("NumeroZ", "NumeroZ")
            tableMapping.ColumnMappings.Add("NroFacturaFiscal", "NroFacturaFiscal")
            tableMapping.ColumnMappings.Add("Nombre", "Nombre")
            tableMapping.ColumnMappings.Add("CodCliente", "CodCliente")
            tableMapping.ColumnMappings.Add("TipoCliente", "TipoCliente")
            tableMapping.ColumnMappings.Add("DescrTipoClie", "DescrTipoClie")
            tableMapping.ColumnMappings.Add("CodOper", "CodOper")
            tableMapping.ColumnMappings.Add("TIPODOC", "TIPODOC")
            tableMapping.ColumnMappings.Add("NumeroDOC", "NumeroDOC")
            tableMapping.ColumnMappings.Add("FactAfectada", "FactAfectada")
            tableMapping.ColumnMappings.Add("NroCtrol", "NroCtrol")
            tableMapping.ColumnMappings.Add("TOTALVENTAS", "TOTALVENTAS")
            tableMapping.ColumnMappings.Add("TOTALVENTASCONIVA", "TOTALVENTASCONIVA")
            tableMapping.ColumnMappings.Add("MtoExento", "MtoExento")
            tableMapping.ColumnMappings.Add("TotalGravable_Contribuye", "TotalGravable_Contribuye")
            tableMapping.ColumnMappings.Add("TotalIVAContribuye", "TotalIVAContribuye")
            tableMapping.ColumnMappings.Add("TotalGravable_NoContribuye", "TotalGravable_NoContribuye")
            tableMapping.ColumnMappings.Add("TotalIVANoContribuye", "TotalIVANoContribuye")
            tableMapping.ColumnMappings.Add("MtoGravable_ContribuyeIGTF", "MtoGravable_ContribuyeIGTF")
            tableMapping.ColumnMappings.Add("MontoIVA_ContribuyeIGTF", "MontoIVA_ContribuyeIGTF")
            tableMapping.ColumnMappings.Add("Alicuota_ContribuyeIGTF", "Alicuota_ContribuyeIGTF")
            tableMapping.ColumnMappings.Add("MtoGravable_NoContribuyeIGTF", "MtoGravable_NoContribuyeIGTF")
            tableMapping.ColumnMappings.Add("MontoIVA_NoContribuyeIGTF", "MontoIVA_NoContribuyeIGTF")
            tableMapping.ColumnMappings.Add("Alicuota_NoContribuyeIGTF", "Alicuota_NoContribuyeIGTF")
            tableMapping.ColumnMappings.Add("MtoGravable_ContribuyeIVA", "MtoGravable_ContribuyeIVA")
            tableMapping.ColumnMappings.Add("MontoIVA_ContribuyeIVA", "MontoIVA_ContribuyeIVA")
            tableMapping.ColumnMappings.Add("Alicuota_ContribuyeIVA", "Alicuota_ContribuyeIVA")
            tableMapping.ColumnMappings.Add("MtoGravable_NoContribuyeIVA", "MtoGravable_NoContribuyeIVA")
            tableMapping.ColumnMappings.Add("MontoIVA_NoContribuyeIVA", "MontoIVA_NoContribuyeIVA")
            tableMapping.ColumnMappings.Add("Alicuota_NoContribuyeIVA", "Alicuota_NoContribuyeIVA")
            tableMapping.ColumnMappings.Add("RetencionIVA", "RetencionIVA")
            tableMapping.ColumnMappings.Add("DifRetencion", "DifRetencion")
            tableMapping.ColumnMappings.Add("PorctReten", "PorctReten")
            tableMapping.ColumnMappings.Add("NroRetencion", "NroRetencion")
            tableMapping.ColumnMappings.Add("FechaRetencion", "FechaRetencion")
            tableMapping.ColumnMappings.Add("NroUnico", "NroUnico")
            tableMapping.ColumnMappings.Add("DBZ", "DBZ")
            Me._adapter.TableMappings.Add(tableMapping)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitConnection()
            Me._connection = New Global.System.Data.SqlClient.SqlConnection()
            Me._connection.ConnectionString = Global.SolreRel.My.MySettings.Default.ServerDsDsIp
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitCommandCollection()
            Me._commandCollection = New Global.System.Data.SqlClient.SqlCommand(0) {}
            Me._commandCollection(0) = New Global.System.Data.SqlClient.SqlCommand()
            Me._commandCollection(0).Connection = Me.Connection
            Me._commandCollection(0).CommandText = "SELECT        (CASE WHEN F.TIPOFAC = 'A' THEN '01-REG' ELSE '03-REG' END) AS"& _ 
                " TipoReg, F.CodSucu, F.TipoFac AS Tipo, F.FechaE AS FechaEmision, F.FechaI AS Fe"& _ 
                "chaFactura, F.FechaT, F.ID3 AS RifCliente, F.NumeroP AS NroImprFiscal, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F.NumeroZ, "& _ 
                "F.NumeroF AS NroFacturaFiscal, F.Descrip AS Nombre, F.CodClie AS CodCliente, C.Ti"& _ 
                "poCli AS TipoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (CASE C.tipocli WHEN 0 THEN 'Contribuyente' WHEN 1"& _ 
                " THEN 'Consumidor final' WHEN 2 THEN 'Exportacion' WHEN 3 THEN 'Interno' WHEN 4 T"& _ 
                "HEN 'Contribuyente especial' END) AS DescrTipoClie, F.CodOper, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        (CASE WHEN F.TipoFac = 'A' THEN 'FAC' ELSE (CASE IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT  "& _ 
                "      CORRELUNC"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            SACONF WHERE (CodSucu = '00000')), 0) WHEN 1 THEN 'N/C' ELSE 'DEV' END"& _ 
                ") END) AS TIPODOC, F.NumeroD AS NumeroDOC, F.NumeroR AS FactAfectada, F.NroCtrol,"& _ 
                " F.Signo * ((F.Monto + F.Fletes) - (F.Descto1 + F.Descto2)) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AS TOTALVENTAS, F.Signo"& _ 
                " * ((F.Monto + F.Fletes + F.MtoTax) - (F.Descto1 + F.Descto2)) AS TOTALVENTASCONI"& _ 
                "VA, F.Signo * (F.TExento + F.Fletes *"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             (SELECT        (CASE WHEN IMPFLETEV = 0 T"& _ 
                "HEN 1 ELSE 0 END) AS Expr1"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                               FROM            SACONF"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "              WHERE        (CodSucu = '00000'))) AS MtoExento, (CASE WHEN C.tipocli"& _ 
                " <> 1 THEN f.Signo * (F.TGravable - F.TGravable * (F.DESCTO1 + F.DESCTO2) / (CASE"& _ 
                " WHEN F.Monto = 0 THEN 1 ELSE F.monto END)) ELSE 0 END) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         AS TotalGravab"& _ 
                "le_Contribuye, (CASE WHEN C.tipocli <> 1 THEN f.Signo * f.MtoTax ELSE 0 END) AS T"& _ 
                "otalIVAContribuye, (CASE WHEN C.tipocli = 1 THEN f.Signo * (F.TGravable - F.TGrav"& _ 
                "able * (F.DESCTO1 + F.DESCTO2) "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         / (CASE WHEN F.Monto = 0 THEN 1 ELSE F.monto E"& _ 
                "ND)) ELSE 0 END) AS TotalGravable_NoContribuye, (CASE WHEN C.tipocli = 1 THEN f.S"& _ 
                "igno * f.MtoTax ELSE 0 END) AS TotalIVANoContribuye, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (CASE WHEN C.tipocli <"& _ 
                "> 1 THEN F.Signo * isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .tgravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "              FROM            sataxvta T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs ="& _ 
                " 'IGTF' AND t .tipofac = f.tipofac AND (t .codSucu = f.codsucu) AND t .numerod = "& _ 
                "f.numerod), 0) ELSE 0 END) AS MtoGravable_ContribuyeIGTF, (CASE WHEN C.tipocli <>"& _ 
                " 1 THEN F.Signo * IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "                FROM            sataxvta t WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .c"& _ 
                "odtaxs = 'IGTF' AND t .tipofac = f.tipofac AND (t .codSucu = f.codsucu) AND t .nu"& _ 
                "merod = f.numerod), 0) ELSE 0 END) AS MontoIVA_ContribuyeIGTF, (CASE WHEN C.tipoc"& _ 
                "li <> 1 THEN IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .MtoTax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "              FROM            sataxvta t WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .cod"& _ 
                "taxs = 'IGTF' AND (t .codSucu = f.codsucu) AND t .tipofac = f.tipofac AND t .nume"& _ 
                "rod = f.numerod), 0) ELSE 0 END) AS Alicuota_ContribuyeIGTF, (CASE WHEN C.tipocli"& _ 
                " = 1 THEN F.Signo * isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .tgravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "              FROM            sataxvta T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs ="& _ 
                " 'IGTF' AND (t .codSucu = f.codsucu) AND t .tipofac = f.tipofac AND t .numerod = "& _ 
                "f.numerod), 0) ELSE 0 END) AS MtoGravable_NoContribuyeIGTF, (CASE WHEN C.tipocli "& _ 
                "= 1 THEN F.Signo * IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"         "& _ 
                "                        FROM            sataxvta t WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHER"& _ 
                "E        t .codtaxs = 'IGTF' AND (t .codSucu = f.codsucu) AND t .tipofac = f.tip"& _ 
                "ofac AND t .numerod = f.numerod), 0) ELSE 0 END) AS MontoIVA_NoContribuyeIGTF, (C"& _ 
                "ASE WHEN C.tipocli = 1 THEN IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .MtoT"& _ 
                "ax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            sataxvta t WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "                WHERE        t .codtaxs = 'IGTF' AND (t .codSucu = f.codsucu) AND t"& _ 
                " .tipofac = f.tipofac AND t .numerod = f.numerod), 0) ELSE 0 END) AS Alicuota_NoC"& _ 
                "ontribuyeIGTF, (CASE WHEN C.tipocli <> 1 THEN F.Signo * isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "            ((SELECT        TOP 1 t .tgravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            sataxvta T WITH ("& _ 
                "NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs = 'IVA' AND t .tipofac = f.tipofac AND"& _ 
                " (t .codSucu = f.codsucu) AND t .numerod = f.numerod), 0) ELSE 0 END) AS MtoGrava"& _ 
                "ble_ContribuyeIVA, (CASE WHEN C.tipocli <> 1 THEN F.Signo * IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "            ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            sataxvta t WITH ("& _ 
                "NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs = 'IVA' AND t .tipofac = f.tipofac AND"& _ 
                " (t .codSucu = f.codsucu) AND t .numerod = f.numerod), 0) ELSE 0 END) AS MontoIVA"& _ 
                "_ContribuyeIVA, (CASE WHEN C.tipocli <> 1 THEN IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1"& _ 
                " t .MtoTax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            sataxvta t WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"       "& _ 
                "                          WHERE        t .codtaxs = 'IVA' AND (t .codSucu = f.co"& _ 
                "dsucu) AND t .tipofac = f.tipofac AND t .numerod = f.numerod), 0) ELSE 0 END) AS "& _ 
                "Alicuota_ContribuyeIVA, (CASE WHEN C.tipocli = 1 THEN F.Signo * isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "              ((SELECT        TOP 1 t .tgravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            sataxvta T W"& _ 
                "ITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs = 'IVA' AND (t .codSucu = f.cod"& _ 
                "sucu) AND t .tipofac = f.tipofac AND t .numerod = f.numerod), 0) ELSE 0 END) AS M"& _ 
                "toGravable_NoContribuyeIVA, (CASE WHEN C.tipocli = 1 THEN F.Signo * IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"               "& _ 
                "              ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            sataxvta t WIT"& _ 
                "H (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs = 'IVA' AND (t .codSucu = f.codsucu"& _ 
                ") AND t .tipofac = f.tipofac AND t .numerod = f.numerod), 0) ELSE 0 END) AS Monto"& _ 
                "IVA_NoContribuyeIVA, (CASE WHEN C.tipocli = 1 THEN IsNull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT   "& _ 
                "     TOP 1 t .MtoTax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            sataxvta t WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                               WHERE        t .codtaxs = 'IVA' AND (t .codSucu"& _ 
                " = f.codsucu) AND t .tipofac = f.tipofac AND t .numerod = f.numerod), 0) ELSE 0 E"& _ 
                "ND) AS Alicuota_NoContribuyeIVA, F.Signo * F.RetenIVA AS RetencionIVA, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                       "& _ 
                "  (CASE WHEN F.RetenIVA <> 0 THEN F.Signo * (F.MtoTax - F.RetenIVA) ELSE 0 END) AS "& _ 
                "DifRetencion, (CASE WHEN F.RetenIVA <> 0 THEN F.Signo * Round(F.RetenIVA / F.MtoT"& _ 
                "ax * 100, 2) ELSE 0 END) AS PorctReten, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F.NumeroT AS NroRetencion, F.FechaR "& _ 
                "AS FechaRetencion, F.NroUnico, 0 AS DBZ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SAFACT AS F WITH (NOLOCK) LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "      SACLIE AS C ON F.CodClie = C.CodClie"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (F.TipoFac IN ('A', 'B'))"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"UNION ALL"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"S"& _ 
                "ELECT        (CASE WHEN F.TipoCxc = '10' THEN '01-REG' WHEN F.TipoCxc = '20' T"& _ 
                "HEN '02-REG' WHEN SUBSTRING(F.TipoCxc, 1, 1) IN ('3', '8') THEN '03-REG' END) AS"& _ 
                " TipoReg, F.CodSucu, F.TipoCxc, F.FechaE, F.FechaI, F.FechaT, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         C.ID3, NULL AS NroIm"& _ 
                "prFiscal, NULL AS NumeroZ, NULL AS NroFacturaFiscal, C.Descrip AS Nombre, C.CodCl"& _ 
                "ie AS CodCliente, C.TipoCli AS TipoCliente, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (CASE C.tipocli WHEN 0 THEN 'Contribuye"& _ 
                "nte' WHEN 1 THEN 'Consumidor final' WHEN 2 THEN 'Exportacion' WHEN 3 THEN 'Intern"& _ 
                "o' WHEN 4 THEN 'Contribuyente especial' END) AS DescrTipoClie, F.CodOper, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"             "& _ 
                "            (CASE WHEN F.TipoCxc = '10' THEN 'FAC' WHEN F.TipoCxc = '20' THEN"& _ 
                " 'N/D' WHEN F.TipoCxc = '31' THEN 'N/C' WHEN F.TipoCxc = '81' THEN 'RET' ELSE NUL"& _ 
                "L END) AS TIPODOC, F.NumeroD AS NumeroDoc, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F.NumeroN AS factAfectada, F.NroCtrol, "& _ 
                "F.Monto * (CASE WHEN F.TipoCxc IN ('10', '20') THEN 1 WHEN F.TipoCxc IN ('31') T"& _ 
                "HEN - 1 WHEN F.TipoCxc IN ('81') THEN 0 END) AS TotalVentas, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         F.MontoNeto * (CAS"& _ 
                "E WHEN F.TipoCxc IN ('10', '20') THEN 1 WHEN F.TipoCxc IN ('31') THEN - 1 WHEN F"& _ 
                ".TipoCxc IN ('81') THEN 0 END) AS TotalVentasConIVA, F.TExento * (CASE WHEN f.Tip"& _ 
                "oCxc IN ('10', '20') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THEN 1 WHEN f.TipoCxc IN ('31') THEN - 1 WHEN F.TipoCx"& _ 
                "c IN ('81') THEN 0 END) AS MtoExento, (CASE WHEN C.tipocli <> 1 THEN (CASE WHEN f"& _ 
                ".TipoCxc IN ('10', '20') THEN 1 WHEN f.TipoCxc IN ('31') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THEN - 1 WHEN f.TipoCx"& _ 
                "c IN ('81') THEN 1 END) * f.BaseImpo ELSE 0 END) AS Expr1, (CASE WHEN C.tipocli "& _ 
                "<> 1 THEN (CASE WHEN f.TipoCxc IN ('10', '20') THEN 1 WHEN f.TipoCxc IN ('31') T"& _ 
                "HEN - 1 WHEN f.TipoCxc IN ('81') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THEN 1 END) * f.MtoTax ELSE 0 END) AS Expr2"& _ 
                ", (CASE WHEN C.tipocli = 1 THEN (CASE WHEN f.TipoCxc IN ('10', '20') THEN 1 WHEN "& _ 
                "f.TipoCxc IN ('31') THEN - 1 WHEN f.TipoCxc IN ('81') THEN 1 END) * f.BaseImpo EL"& _ 
                "SE 0 END)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          AS Expr3, (CASE WHEN C.tipocli = 1 THEN (CASE WHEN f.TipoCxc IN ('10', '2"& _ 
                "0') THEN 1 WHEN f.TipoCxc IN ('31') THEN - 1 WHEN f.TipoCxc IN ('81') THEN 1 END)"& _ 
                " * f.MtoTax ELSE 0 END) AS Expr4, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         (CASE WHEN C.tipocli <> 1 THEN (CASE WHEN "& _ 
                "f.TipoCxc IN ('10', '20') THEN 1 WHEN f.TipoCxc IN ('31') THEN - 1 WHEN f.TipoCxc"& _ 
                " IN ('81') THEN 0 END) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 T .TGravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                "& _ 
                "                 FROM            SATAXCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHE"& _ 
                "RE        T .Codtaxs = 'IGTF' AND T .NroPpal = f.NroUnico), 0) ELSE 0 END) AS Ex"& _ 
                "pr5, (CASE WHEN C.TipoCli <> 1 THEN (CASE WHEN f.TipoCxc IN ('10', '20') THEN 1 WH"& _ 
                "EN f.TipoCxc IN ('31') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THEN - 1 WHEN f.TipoCxc IN ('81') THEN 0 E"& _ 
                "ND) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"  "& _ 
                "                               FROM            SATAXCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHER"& _ 
                "E        t .codtaxs = 'IGTF' AND t .nroppal = f.nrounico), 0) ELSE 0 END) AS Expr"& _ 
                "6, (CASE WHEN C.TipoCli <> 1 THEN "& _ 
                "Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 T .MtoTax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                              FROM            SATAXCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHER"& _ 
                "E        t .codtaxs = 'IGTF' AND t .nroppal = f.nrounico), 0) ELSE 0 END) AS Expr"& _ 
                "7, (CASE WHEN C.TipoCli = 1 THEN (CASE WHEN f.TipoCxc IN ('10', '20') THEN 1 WHEN "& _ 
                "f.TipoCxc IN ('31') THEN - 1 WHEN f.TipoCxc IN ('81')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          THEN 0 END) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "            ((SELECT        TOP 1 t .TGravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            SATAXCXC T WITH (NOLOC"& _ 
                "K)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        T .Codtaxs = 'IGTF' AND T .NroPpal = f.NroUnic"& _ 
                "o), 0) ELSE 0 END) AS Expr8, (CASE WHEN C.TipoCli = 1 THEN (CASE WHEN f.TipoCxc I"& _ 
                "N ('10', '20') THEN 1 WHEN f.TipoCxc IN ('31') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THEN - 1 WHEN f.TipoCxc IN ('81') T"& _ 
                "HEN 0 END) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "                FROM            SATAXCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .cod"& _ 
                "taxs = 'IGTF' AND t .nroppal = f.nrounico), 0) ELSE 0 END) AS Expr9, (CASE WHEN C"& _ 
                ".tipocli = 1 THEN Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                       ((SELECT        TOP 1 t .MtoTax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            SATA"& _ 
                "XCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs = 'IGTF' AND t .nro"& _ 
                "ppal = f.nrounico), 0) ELSE 0 END) AS Expr10, (CASE WHEN C.tipocli <> 1 THEN (CAS"& _ 
                "E WHEN f.TipoCxc IN ('10', '20') THEN 1 WHEN f.TipoCxc IN ('31') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         "& _ 
                "THEN - 1 WHEN f.TipoCxc IN ('81') THEN 0 END) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT      "& _ 
                "  TOP 1 T .TGravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            SATAXCXC T WITH (NOLOCK"& _ 
                ")"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        T .Codtaxs = 'IVA' AND T .NroPpal = f.N"& _ 
                "roUnico), 0) ELSE 0 END) AS Expr11, (CASE WHEN C.TipoCli <> 1 THEN (CASE WHEN f.Ti"& _ 
                "poCxc IN ('10', '20') THEN 1 WHEN f.TipoCxc IN ('31') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THEN - 1 WHEN f.TipoCxc I"& _ 
                "N ('81') THEN 0 END) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&" "& _ 
                "                                FROM            SATAXCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WH"& _ 
                "ERE        t .codtaxs = 'IVA' AND t .nroppal = f.nrounico), 0) ELSE 0 END) AS Expr"& _ 
                "12, (CASE WHEN C.TipoCli <> 1 THEN"& _ 
                " Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 T .MtoTax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"   "& _ 
                "                              FROM            SATAXCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHER"& _ 
                "E        t .codtaxs = 'IVA' AND t .nroppal = f.nrounico), 0) ELSE 0 END) AS Expr1"& _ 
                "3, (CASE WHEN C.TipoCli = 1 THEN (CASE WHEN f.TipoCxc IN ('10', '20') THEN 1 WHEN"& _ 
                " f.TipoCxc IN ('31') THEN - 1 WHEN f.TipoCxc IN ('81')"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                          THEN 0 END) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "            ((SELECT        TOP 1 t .TGravable"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            SATAXCXC T WITH (NOLOC"& _ 
                "K)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        T .Codtaxs = 'IVA' AND T .NroPpal = f.NroUnico)"& _ 
                ", 0) ELSE 0 END) AS Expr14, (CASE WHEN C.TipoCli = 1 THEN (CASE WHEN f.TipoCxc IN "& _ 
                "('10', '20') THEN 1 WHEN f.TipoCxc IN ('31') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THEN - 1 WHEN f.TipoCxc IN ('81') TH"& _ 
                "EN 0 END) * Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                             ((SELECT        TOP 1 t .Monto"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                   "& _ 
                "              FROM            SATAXCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .cod"& _ 
                "taxs = 'IVA' AND t .nroppal = f.nrounico), 0) ELSE 0 END) AS Expr15, (CASE WHEN C"& _ 
                ".tipocli = 1 THEN Isnull"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"      "& _ 
                "                       ((SELECT        TOP 1 t .MtoTax"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 FROM            SATA"& _ 
                "XCXC T WITH (NOLOCK)"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                                 WHERE        t .codtaxs = 'IVA' AND t .nro"& _ 
                "ppal = f.nrounico), 0) ELSE 0 END) AS Expr16, F.RetenIVA * (CASE WHEN f.TipoCxc I"& _ 
                "N ('10', '20', '81') THEN 1 WHEN f.TipoCxc IN ('31') THEN - 1 END) AS Expr17, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                 "& _ 
                "        (CASE WHEN f.TipoCxc IN ('10', '20', '81') THEN 1 WHEN f.TipoCxc IN ('3"& _ 
                "1') THEN - 1 END) * (CASE WHEN F.RetenIVA <> 0 THEN (F.MtoTax - F.RetenIVA) ELSE "& _ 
                "0 END) AS DifRetencion, (CASE WHEN f.TipoCxc IN ('10', '20', '81') "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         THE"& _ 
                "N 1 WHEN f.TipoCxc IN ('31') THEN - 1 END) * (CASE WHEN F.RetenIVA <> 0 THEN Roun"& _ 
                "d(F.RetenIVA / F.MtoTax * 100, 2) ELSE 0 END) AS PorctReten, F.NumeroT AS NroRete"& _ 
                "ncion, F.FechaR AS FechaRetencion, F.NroUnico, "&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         1 AS DBZ"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"FROM            SAACXC"& _ 
                " AS F WITH (NOLOCK) LEFT OUTER JOIN"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"                         SACLIE AS C ON C.CodClie = F.CodClie"&Global.Microsoft.VisualBasic.ChrW(13)&Global.Microsoft.VisualBasic.ChrW(10)&"WHERE        (F.TipoCxc "& _ 
                "IN ('10', '20', '31', '81')) AND (F.EsLibroI = 1) AND (F.FromTran = 1)"
            Me._commandCollection(0).CommandType = Global.System.Data.CommandType.Text
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.Fill, true)>  _
        Public Overloads Overridable Function Fill(ByVal dataTable As DsDatos.LibroIvaDataTable) As Integer
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.TableAdapter"),  _
         Global.System.ComponentModel.DataObjectMethodAttribute(Global.System.ComponentModel.DataObjectMethodType.[Select], true)>  _
        Public Overloads Overridable Function GetData() As DsDatos.LibroIvaDataTable
            Me.Adapter.SelectCommand = Me.CommandCollection(0)
            Dim dataTable As DsDatos.LibroIvaDataTable = New DsDatos.LibroIvaDataTable()
            Me.Adapter.Fill(dataTable)
            Return dataTable
        End Function
    End Class
End Namespace
