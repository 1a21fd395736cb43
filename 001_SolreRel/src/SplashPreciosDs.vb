' Runs the startup database migration behind a splash form. A timer tick starts EjecutarMigracion
' on a worker thread, and the form closes once it returns. The migration first updates the master
' database reached through CadenaConex. It then visits each branch database listed in the master
' sucursales table with TipoConex '1', building a connection from each row. Repeat runs are meant
' to change nothing: most additions are guarded by IF NOT EXISTS, ExisteTabla checks or row
' counts, and a CREATE sent through NonQueryDDL for an object that already exists just returns
' False. The Get... functions only return SQL text, the Insertar... routines seed catalog rows,
' and both are used inside the per-branch pass, which ends by stamping the branch with
' revisionVersion.
Imports System.Data.SqlClient

''' <summary>
''' Everything here is Private and is reached from the single timer tick. The class calls
''' InvokeRequired, Invoke and Close on itself, so it is used as a form, with lblEstado, lblVersion
''' and Timer1 as its controls.
''' </summary>
Public NotInheritable Class SplashPreciosDs
#Region " Helpers DDL "
    ''' <summary>
    ''' Runs one statement on a connection of its own and reports success as True. Callers mostly
    ''' ignore the result. A statement that fails, typically a CREATE for an object that is already
    ''' there, returns False and the next step runs. The Using blocks dispose the connection and
    ''' command on every path, including the early Return.
    ''' </summary>
    Private Function NonQueryDDL(sql As String, connStr As String) As Boolean
        Try
            Using cn As New SqlClient.SqlConnection(connStr)
                cn.Open()
                Using cm As New SqlClient.SqlCommand(sql, cn)
                    ' Raises the limit from the SqlCommand default of 30 seconds to 120 for
                    ' statements such as ALTER TABLE or CREATE INDEX that scan a whole table. A
                    ' timeout still ends in the generic Catch below and returns False.
                    cm.CommandTimeout = 120
                    cm.ExecuteNonQuery()
                    ' Reached only when ExecuteNonQuery did not throw. The affected-row count is
                    ' discarded, so an IF NOT EXISTS batch that changes nothing still counts as
                    ' success.
                    Return True
                End Using
            End Using
        Catch ex As SqlClient.SqlException When ex.Number = 1222
            ' Error 1222 is the lock request timeout that this message names. Only the first 80
            ' characters of the statement are logged, and Math.Min keeps Substring in range for
            ' shorter text, so a 40-character statement is logged whole instead of throwing.
            RegistrarLog("DDL bloqueado (lock timeout): " & sql.Substring(0, Math.Min(80, sql.Length)))
            Return False
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Counts the sys.columns rows that match the table's object id and the column name. OBJECT_ID
    ''' yields NULL for an unknown table, so the WHERE matches nothing and the count is 0; a missing
    ''' table and a missing column both give False. Table and column names are passed as parameters,
    ''' not spliced into the text.
    ''' </summary>
    Private Function ExisteColumna(tabla As String, columna As String, connStr As String) As Boolean
        Try
            Using cn As New SqlClient.SqlConnection(connStr)
                cn.Open()
                Using cm As New SqlClient.SqlCommand("SELECT COUNT(1) FROM sys.columns WHERE object_id=OBJECT_ID(@t) AND name=@c", cn)
                    cm.Parameters.AddWithValue("@t", tabla)
                    cm.Parameters.AddWithValue("@c", columna)
                    ' COUNT(1) without GROUP BY always returns exactly one row, so ExecuteScalar
                    ' yields a number here and CInt converts it directly.
                    Return CInt(cm.ExecuteScalar()) > 0
                End Using
            End Using
        Catch
            ' Any error, including an unreachable server, is reported as False, which a caller
            ' cannot tell apart from an absent column.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Same pattern as ExisteColumna, run against sys.objects. Callers use it as a guard before
    ''' CREATE TABLE. When it returns False because the connection failed, the CREATE that follows
    ''' fails as well and NonQueryDDL absorbs that failure.
    ''' </summary>
    Private Function ExisteTabla(tabla As String, connStr As String) As Boolean
        Try
            Using cn As New SqlClient.SqlConnection(connStr)
                cn.Open()
                ' type='U' restricts the match to user tables, so a view or procedure with the
                ' given name counts as absent.
                Using cm As New SqlClient.SqlCommand("SELECT COUNT(1) FROM sys.objects WHERE object_id=OBJECT_ID(@t) AND type='U'", cn)
                    cm.Parameters.AddWithValue("@t", tabla)
                    Return CInt(cm.ExecuteScalar()) > 0
                End Using
            End Using
        Catch
            Return False
        End Try
    End Function
#End Region

    ''' <summary>
    ''' Shows a status message on lblEstado from any thread. EjecutarMigracion runs on a Task.Run
    ''' worker, which may not touch the label directly, so the method calls itself again on the UI
    ''' thread through Invoke.
    ''' </summary>
    Private Sub ActualizarEstado(msg As String)
        If Me.InvokeRequired Then
            ' Invoke blocks the worker until the UI thread has run the lambda. Messages therefore
            ' appear in call order, and the migration does not run ahead of the status it reports.
            Me.Invoke(Sub() ActualizarEstado(msg))
        Else
            ' The Nothing check turns a call made while the label is absent into a no-op instead
            ' of an exception.
            If lblEstado IsNot Nothing Then lblEstado.Text = msg
        End If
    End Sub

    ''' <summary>
    ''' Seeds the whole SolreRelMenu tree. The six top-level entries go in first with CodPadre 0.
    ''' The caller truncates the table just before, which resets the IDENTITY, so these entries get
    ''' CodMenu 1 to 6 in list order: Procesos 1, Tools 2, Impuestos 3, Reportes 4, Configurar 5,
    ''' Ayuda 6. The child groups refer to their parent by those numbers. A full run writes 66 rows:
    ''' 6 + 12 + 11 + 3 + 28 + 6.
    ''' </summary>
    Private Sub InsertarMenuItems(conn As String)
        ' Descrip is the table's primary key and a varchar(40), and each name is placed between
        ' single quotes in the statement. A new item must therefore be unique across the whole
        ' menu, fit in 40 characters and contain no apostrophe.
        For Each item In {"Procesos", "Tools", "Impuestos", "Reportes", "Configurar", "Ayuda"}
            BaseDatos.NonQuery(String.Format("INSERT INTO SolreRelMenu (Descrip,CodPadre) VALUES ('{0}','0')", item), conn)
        Next
        ' CodPadre '1' attaches these twelve entries to Procesos, the first parent inserted above.
        ' SQL Server converts the quoted number to the int column.
        For Each item In {"Actualizar Precios", "Recalcular NEV", "Actualizar Compras", "Ajuste de Precios", "Toma de Inventario", "Importar Prod. / Serv.", "Exportar Prod. / Serv.", "Recalcular CXC", "Recalcular CXP", "Mes de Trabajo", "Borrar Fichas", "Editar Clientes"}
            BaseDatos.NonQuery(String.Format("INSERT INTO SolreRelMenu (Descrip,CodPadre) VALUES ('{0}','1')", item), conn)
        Next
        ' CodPadre '2' is Tools. Its entry 'Clientes' is distinct from 'Editar Clientes' under
        ' Procesos, as the Descrip key requires.
        For Each item In {"Clientes", "Proveedores", "Productos", "Compras CXP", "Documentos", "Sincronizar Descargos", "Planilla Importación", "Importaciones", "Contabilizador", "Ventas CXC", "Mov. Importación"}
            BaseDatos.NonQuery(String.Format("INSERT INTO SolreRelMenu (Descrip,CodPadre) VALUES ('{0}','2')", item), conn)
        Next
        For Each item In {"I.S.L.R", "I.V.A", "A.R.C"}
            BaseDatos.NonQuery(String.Format("INSERT INTO SolreRelMenu (Descrip,CodPadre) VALUES ('{0}','3')", item), conn)
        Next
        ' The twenty-eight Reportes entries (CodPadre 4), the largest group in the 66-row total.
        For Each item In {"Trans. de Venta", "Items Facturados", "Prod./Serv. Facturados", "Formas de Pago", "Prod. sin movimiento", "Relacion Venta", "Trans. de Compra", "Items de Compra", "Trans. Pendientes", "Reposicion Inventario", "Mov. de Unidades", "Listado de Productos", "Costo de Existencia", "Libro de Ventas IVA", "Libro de Compras IVA", "I.G.T.F", "Vendedores", "Servidores", "Transacciones Contado", "Transacciones Credito", "Cuentas Por Cobrar", "Cuentas Por Pagar", "Hist. Tasa de Cambio", "Fichas", "Retenciones Fuentes", "Retenciones Compra", "Ventas Cashea", "Proyección Cashea"}
            BaseDatos.NonQuery(String.Format("INSERT INTO SolreRelMenu (Descrip,CodPadre) VALUES ('{0}','4')", item), conn)
        Next
        ' CodPadre '5' is Configurar. Ayuda, CodMenu 6, gets no children here.
        For Each item In {"Conexiones", "Control de Usuarios", "Menu de Sistema", "Auditoria del Sistema", "Auditoria de Precios", "Telegram"}
            BaseDatos.NonQuery(String.Format("INSERT INTO SolreRelMenu (Descrip,CodPadre) VALUES ('{0}','5')", item), conn)
        Next
    End Sub

    ''' <summary>
    ''' Registers the sixteen SAPROD_10 columns in SAFIEL, using each name as both field and alias,
    ''' with the flags T,T,T,F,F. The caller runs it only when SAFIEL holds no SAPROD_10 row at all.
    ''' A table that already has some of these rows is left as it is, and a column added later is
    ''' not registered through this path.
    ''' </summary>
    Private Sub InsertarSafielSaprod10(conn As String)
        For Each nam In {"CodProd", "CodUsua", "Costodolar", "Dolar", "Fecha", "Pvpdolar1", "Pvpdolar2", "Pvpdolar3", "PvpdolarU1", "PvpdolarU2", "PvpdolarU3", "PrecioOferta", "PrecioOferta2", "PrecioOferta3", "CostoDolarUni", "UtilDolarUni"}
            ' Fecha, CodProd and CodUsua are registered as dtString to match varchar columns; the
            ' SAPROD_10 batch turns fecha into varchar(50). Every other name here, all of them
            ' price or cost columns, is registered as dtDouble.
            Dim tip As String = If(nam = "Fecha", "dtString", If(nam = "CodProd" OrElse nam = "CodUsua", "dtString", "dtDouble"))
            BaseDatos.NonQuery(String.Format("INSERT INTO SAFIEL (tablename,fieldname,fieldalias,datatype,selectable,searchable,sortable,autosearch,mandatory) VALUES ('SAPROD_10','{0}','{1}','{2}','T','T','T','F','F')", nam, nam, tip), conn)
        Next
    End Sub

    ''' <summary>
    ''' Registers SAPROD_10 columns in SAACAMPOS under table SAPROD, group 10. With soloNuevos False
    ''' it writes fourteen rows: Costodolar, Dolar and Fecha plus the eleven price and cost columns.
    ''' With True it writes only the eleven. The caller passes True when group 10 already has rows.
    ''' Repeats of an existing (CodTbl,NumGrp,NombCpo) then meet the DS_UC_CAMPOS unique constraint
    ''' added earlier in the same pass, where that constraint is in place.
    ''' </summary>
    Private Sub InsertarSaacamposSaprod(conn As String, soloNuevos As Boolean)
        Dim campos As New List(Of (String, Integer, String))
        ' The three base columns are written only on a first registration, since a non-empty group
        ' 10 is taken to contain them already.
        If Not soloNuevos Then
            campos.Add(("Costodolar", 106, "dtDouble"))
            campos.Add(("Dolar", 106, "dtDouble"))
            campos.Add(("Fecha", 167, "dtString"))
        End If
        For Each campo In {"Pvpdolar1", "Pvpdolar2", "Pvpdolar3", "PvpdolarU1", "PvpdolarU2", "PvpdolarU3", "PrecioOferta", "PrecioOferta2", "PrecioOferta3", "CostoDolarUni", "UtilDolarUni"}
            campos.Add((campo, 106, "dtDouble"))
        Next
        For Each c In campos
            ' Every row gets Longitud 13 and TipoCpo from the tuple's second item, and the column
            ' name fills both NombCpo and AliasCpo.
            BaseDatos.NonQuery(String.Format("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAPROD',10,'{0}','{1}',{2},13,0,0)", c.Item1, c.Item1, c.Item2), conn)
        Next
    End Sub

    ''' <summary>
    ''' Registers the SASERV_10 columns in SAACAMPOS under SASERV group 10. The caller runs it only
    ''' when that group has no rows, so it writes nine rows in one go and is not called again to
    ''' fill in a partial set.
    ''' </summary>
    Private Sub InsertarSaacamposSaserv(conn As String)
        For Each nam In {"Costodolar", "Dolar", "Pvpdolar1", "Pvpdolar2", "Pvpdolar3", "PrecioOferta", "PrecioOferta2", "PrecioOferta3"}
            ' No name in this list is Fecha, so every row from the loop gets TipoCpo 106 and
            ' Longitud 13. Fecha is written separately after the loop with 167 and Longitud 16.
            Dim tp As Integer = If(nam = "Fecha", 167, 106)
            BaseDatos.NonQuery(String.Format("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'{0}','{1}',{2},13,0,0)", nam, nam, tp), conn)
        Next
        BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'Fecha','Fecha',167,16,0,0)", conn)
    End Sub

    ''' <summary>
    ''' Registers the ten DsAuditoria columns in SAFIEL. Each entry is either 'column' or
    ''' 'column|datatype'; when present, the part after the pipe replaces the dtString default.
    ''' </summary>
    Private Sub InsertarSafielDsAuditoria(conn As String)
        For Each nam In {"Caso", "Empresa", "Estacion", "FechaCaso|dtDateTime", "FechaDoc|dtDateTime", "Modulo", "NroCaso|dtLongInt", "NroDocAfect", "NroDocument", "Usuario"}
            ' 'NroCaso|dtLongInt' splits into col NroCaso and tip dtLongInt. 'Caso' gives a single
            ' part, so tip falls back to dtString.
            Dim parts = nam.Split("|"c)
            Dim col As String = parts(0)
            Dim tip As String = If(parts.Length > 1, parts(1), "dtString")
            BaseDatos.NonQuery(String.Format("INSERT INTO SAFIEL (tablename,fieldname,fieldalias,datatype,selectable,searchable,sortable,autosearch,mandatory) VALUES ('DsAuditoria','{0}','{1}','{2}','T','T','T','F','F')", col, col, tip), conn)
        Next
    End Sub

    ''' <summary>
    ''' Seeds SolreRelMoneda with twelve currency pairs. Each literal is a complete VALUES tuple in
    ''' this column order: CodTipoBd, Descrip, base code and letters, reference code and letters,
    ''' TipoCalculo, TipoRep. Id and Activo come from their defaults. The caller runs it only when
    ''' the table is empty.
    ''' </summary>
    Private Sub InsertarSolreRelMoneda(conn As String)
        ' CodTipoBd runs from '01' to '12' in list order, and '01' is also the default of the
        ' master sucursales.CodTipoBd column. TipoCalculo and TipoRep each hold '*' or '/'.
        For Each dat In {"('01','BOLIVAR - DOLAR','937','VES','840','USD','*','/')", "('02','BOLIVAR - EURO','937','VES','978','EUR','*','/')", "('03','BOLIVAR - PESO COLOMBIANO','937','VES','170','COP','*','/')", "('04','DOLAR - BOLIVAR','840','USD','937','VES','*','*')", "('05','DOLAR - EURO','840','USD','978','EUR','/','*')", "('06','DOLAR - PESO COLOMBIANO','840','USD','170','COP','/','*')", "('07','EURO - BOLIVAR','978','EUR','937','VES','*','/')", "('08','EURO - DOLAR','978','EUR','840','USD','/','*')", "('09','EURO - PESO COLOMBIANO','978','EUR','170','COP','/','*')", "('10','PESO COLOMBIANO - BOLIVAR','170','COP','937','VES','*','/')", "('11','PESO COLOMBIANO - DOLAR','170','COP','840','USD','/','*')", "('12','PESO COLOMBIANO - EURO','170','COP','978','EUR','/','*')"}
            BaseDatos.NonQuery(String.Format("INSERT INTO SolreRelMoneda (CodTipoBd,Descrip,CodIsoBase,SiglasIsoBase,CodIsoRef,SiglasIsoRef,TipoCalculo,TipoRep) VALUES {0}", dat), conn)
        Next
    End Sub

    ''' <summary>
    ''' Makes sure a branch has the reference rows used for imports: operation DS-IMP01, provider
    ''' G200003030, four services each with a SASERV_10 companion, and an IVA rate row for service
    ''' 301040223. Most inserts are preceded by a lookup, so rows that already exist, edited or not,
    ''' are left as they are.
    ''' </summary>
    Private Sub InsertarDatosImportacion(conn As String)
        Dim dt As DataTable

        dt = BaseDatos.HacerQuery("SELECT TOP 1 CodOper FROM SAOPER WHERE CodOper='DS-IMP01'", conn)
        If dt.Rows.Count = 0 Then BaseDatos.NonQuery("INSERT INTO SAOPER (CodOper,Descrip,Clase,TipoOpe,Rango,Activo) VALUES ('DS-IMP01','IMPORTACION ADUANAL','IMPORT','0','010000000000','1')", conn)

        ' G200003030 is also the provider code that the purchases IVA book view tests to fill
        ' Expediente_de_Importacion, so the two places have to use the same code.
        dt = BaseDatos.HacerQuery("SELECT TOP 1 CodProv FROM SAPROV WITH (NOLOCK) WHERE CodProv='G200003030'", conn)
        If dt.Rows.Count = 0 Then BaseDatos.NonQuery("INSERT INTO SAPROV ([CodProv],[Descrip],[ID3],[Represent],[Direc1],[EsReten],[FechaE],[Pais],[Estado],[Ciudad],[EsMoneda],[Activo],[TipoID]) VALUES ('G200003030','TESORO NACIONAL','G200003030','TESORO NACIONAL','CARACAS',1,GETDATE(),1,15,831,1,1,1)", conn)

        ' For each code the SASERV row is created when missing, and then, separately, the
        ' SASERV_10 row. A service that already existed without its SASERV_10 row still gets one.
        For Each codserv In {"301040223", "301040101", "301100124", "DS-001"}
            dt = BaseDatos.HacerQuery(String.Format("SELECT TOP 1 CodServ FROM SASERV WITH (NOLOCK) WHERE CodServ='{0}'", codserv), conn)
            If dt.Rows.Count = 0 Then
                Select Case codserv
                    Case "301040223"
                        BaseDatos.NonQuery("INSERT INTO SASERV ([CodServ],[Descrip],[CodInst],[Descrip2],[Clase],[Activo],[EsExento],[EsVenta],[EsCompra]) VALUES ('301040223','IMPUESTO AL VALOR AGREGADO SOBRE LAS',2,'IMPORTACIONES DE BIENES Y SERVICIOS','SENIAT',1,0,0,1)", conn)
                        ' The IVA rate row is considered only in the pass that creates service
                        ' 301040223. Later passes find the service and skip this branch, so a rate
                        ' that was 0 or missing when the service was created is not added
                        ' afterwards.
                        Dim tasaIva As Decimal = BuscarTasaImpuesto(conn)
                        If tasaIva > 0 Then
                            ' A second lookup on (CodServ, CodTaxs) keeps an IVA row that is
                            ' already present from being written twice.
                            Dim dtTax As DataTable = BaseDatos.HacerQuery("SELECT TOP 1 CodServ FROM SATAXSRV WITH (NOLOCK) WHERE CodServ='301040223' And CodTaxs='IVA'", conn)
                            If dtTax.Rows.Count = 0 Then
                                ' The rate is written as a SQL literal with a dot as decimal
                                ' separator, whatever the machine's culture.
                                BaseDatos.NonQuery(String.Format("INSERT INTO SATAXSRV ([CodServ],[CodTaxs],[Monto],[EsPorct]) VALUES ('301040223','IVA','{0}',1)", tasaIva.ToString(System.Globalization.CultureInfo.InvariantCulture)), conn)
                            End If
                        End If
                    ' The other three services are inserted with EsExento 1 and no Descrip2. Only
                    ' 301040223 is inserted with EsExento 0 and a second description line.
                    Case "301040101"
                        BaseDatos.NonQuery("INSERT INTO SASERV ([CodServ],[Descrip],[CodInst],[Clase],[Activo],[EsExento],[EsVenta],[EsCompra]) VALUES ('301040101','IMPUESTO A LAS IMPORTACIONES ORDINARIAS',2,'SENIAT',1,1,0,1)", conn)
                    Case "301100124"
                        BaseDatos.NonQuery("INSERT INTO SASERV ([CodServ],[Descrip],[CodInst],[Clase],[Activo],[EsExento],[EsVenta],[EsCompra]) VALUES ('301100124','SERVICIOS DE ADUANA',2,'SENIAT',1,1,0,1)", conn)
                    Case "DS-001"
                        BaseDatos.NonQuery("INSERT INTO SASERV ([CodServ],[Descrip],[CodInst],[Clase],[Activo],[EsExento],[EsVenta],[EsCompra]) VALUES ('DS-001','TASA SERVICIO ADUANA - SENIAT',2,'SENIAT',1,1,0,1)", conn)
                End Select
            End If
            ' Runs for each code whether or not the service was just created, filling the row with
            ' GETDATE() and CodUsua '001'. The SASERV_10 batch earlier in the pass makes fecha a
            ' varchar(50), so the date is stored as text.
            Dim dt2 As DataTable = BaseDatos.HacerQuery(String.Format("SELECT TOP 1 CodServ FROM SASERV_10 WITH (NOLOCK) WHERE CodServ='{0}'", codserv), conn)
            If dt2.Rows.Count = 0 Then
                BaseDatos.NonQuery(String.Format("INSERT INTO SASERV_10 ([CodServ],[Fecha],[CodUsua]) VALUES ('{0}',GETDATE(),'001')", codserv), conn)
            End If
        Next

        ' Runs on every pass with no condition, removing all SFTITM rows whose folderid is '-2'.
        BaseDatos.NonQuery("DELETE FROM SFTITM WHERE folderid='-2'", conn)
        ' Inserted with no lookup; the caller also writes this same SATABL row earlier in the
        ' branch pass.
        BaseDatos.NonQuery("INSERT INTO SATABL (tablename,tablealias) VALUES ('DsAuditoria','AUDITORIA_DS')", conn)
    End Sub

    ''' <summary>
    ''' Returns the CREATE OR ALTER text for VW_ADM_SAACXP_DS, so every branch pass replaces that
    ''' view with this definition. The first half lists SAACXP documents with a code derived from
    ''' TipoCxP. The second half appends SACOMP type 'I' rows as 'DEV' with Saldo and SaldoMEx 0.
    ''' UNION ALL matches columns by position and takes their names from the first half, so a column
    ''' added to one SELECT must be added at the same position in the other; the second half's
    ''' TipoCom fills the TipoCxP column.
    ''' </summary>
    Private Function GetViewVwAdmSaacxpDs() As String
        ' The CASE tests run top-down and the first match wins. For TipoCxP 21 with EsReten 1, a
        ' tax with EsCorrel 1 gives 'RetMun' before the 'RetISLR' test is reached, and Document
        ' then shows the payment's Descrip instead of A.Document. SACOMP is joined only for
        ' TipoCxP '10', so other documents take TipoTraE from SAACXP itself. DISTINCT applies to
        ' the first SELECT only and folds rows that the SAPAGCXP join repeats with identical
        ' values.
        Return "CREATE OR ALTER VIEW [dbo].[VW_ADM_SAACXP_DS] WITH ENCRYPTION AS SELECT Distinct CASE WHEN A.TipoCxP=10 THEN 'FAC' WHEN A.TipoCxP=20 THEN 'AJU' WHEN A.TipoCxP=21 AND A.EsReten=1 AND T.EsCorrel=1 THEN 'RetMun' WHEN A.TipoCxP=21 AND A.EsReten=1 THEN 'RetISLR' WHEN A.TipoCxP=21 AND A.EsUnPago=0 AND A.EsReten=0 AND A.FromTran=1 THEN 'N/D ADM' WHEN A.TipoCxP=21 AND A.EsUnPago=1 AND A.EsReten=0 AND A.FromTran=0 THEN 'N/D DEV' WHEN A.TipoCxP=30 THEN 'N/C' WHEN A.TipoCxP=31 THEN 'N/C' WHEN A.TipoCxP=35 THEN 'N/C' WHEN A.TipoCxP=41 THEN 'PAG' WHEN A.TipoCxP=50 THEN 'ADE' WHEN A.TipoCxP=60 THEN 'GIR' WHEN A.TipoCxP=70 THEN 'CUO' WHEN A.TipoCxP=81 THEN 'RetIVA' WHEN A.TipoCxP=82 THEN 'RetIVA' ELSE 'OTR' END AS 'TipoDoc',A.NumeroD,CASE WHEN A.TipoCxP=21 AND A.EsReten=1 AND T.EsCorrel=1 THEN P.Descrip ELSE A.Document END AS Document,A.CodProv,C.Descrip DesProv,C.TipoPrv,A.NroCtrol,A.FechaE,A.FechaI,A.FechaV,ISNULL(A.MontoNeto,0) AS Monto,ISNULL(A.MtoTax,0) AS MtoTax,ISNULL(A.Monto,0) AS MtoTotal,ISNULL(A.Factor,0) AS Factor,ISNULL(A.Saldo,0) AS Saldo,ISNULL(A.SaldoMEx,0) AS SaldoMEx,ISNULL(A.NumeroN,'') NumeroN,ISNULL(A.NroUnico,'') NroUnico,A.TipoCxP,IIF(ISNULL(E.TipoTraE,'')='',A.TipoTraE,E.TipoTraE) AS TipoTraE,E.OrdenC,A.Notas1,A.Notas2,A.Notas3,A.Notas4,A.Notas5,A.Notas6,A.Notas7,A.Notas8,A.Notas9,A.Notas10,A.CodOper,B.Descrip DesOper,A.CodUsua,D.Descrip DesUsua,ISNULL(T.Formato,'') as Formato,A.EsLibroI FROM dbo.SAACXP A WITH (NOLOCK) LEFT JOIN SAOPER B WITH (NOLOCK) ON B.CodOper=A.CodOper LEFT JOIN SAPROV C WITH (NOLOCK) ON C.CodProv=A.CodProv LEFT JOIN SSUSRS D WITH (NOLOCK) ON D.CodUsua=A.CodUsua LEFT JOIN SACOMP E WITH (NOLOCK) ON E.NumeroD=A.NumeroD AND E.CodProv=A.CodProv AND E.TipoCom='H' AND A.TipoCxP='10' LEFT JOIN SAPAGCXP P ON P.nroppal=A.NroUnico LEFT JOIN SATAXES T ON T.CodTaxs=P.CodRete UNION ALL SELECT 'DEV' AS TipoDoc,NumeroD,'DEV DE FAC'+' '+ISNULL(A.NumeroN,'') AS Document,A.CodProv,C.Descrip DesProv,C.TipoPrv,A.NroCtrol,A.FechaE,A.FechaI,A.FechaV,ISNULL(A.Monto,0) AS Monto,ISNULL(A.MtoTax,0) AS MtoTax,ISNULL(A.MtoTotal,0) AS MtoTotal,ISNULL(A.Factor,0) AS Factor,0 AS Saldo,0 AS SaldoMEx,ISNULL(A.NumeroN,'') NumeroN,ISNULL(A.NroUnico,'') NroUnico,A.TipoCom,A.TipoTraE,A.OrdenC,A.Notas1,A.Notas2,A.Notas3,A.Notas4,A.Notas5,A.Notas6,A.Notas7,A.Notas8,A.Notas9,A.Notas10,A.CodOper,B.Descrip DesOper,A.CodUsua,D.Descrip DesUsua,'' as Formato,1 As EsLibroI FROM dbo.SACOMP A WITH (NOLOCK) LEFT JOIN SAOPER B WITH (NOLOCK) ON B.CodOper=A.CodOper LEFT JOIN SAPROV C WITH (NOLOCK) ON C.CodProv=A.CodProv LEFT JOIN SSUSRS D WITH (NOLOCK) ON D.CodUsua=A.CodUsua WHERE A.TIPOCOM='I'"
    End Function

    ''' <summary>
    ''' Returns the receivables counterpart, built on SAACXC, SACLIE and SAFACT type 'A' for TipoCxc
    ''' 10, with no second half. Its mapping differs from the payables view: TipoCxC 21 with EsReten
    ''' 1 always shows 'RetISLR' even when the tax has EsCorrel 1, 20 is 'N/D', and 30 and 35 fall
    ''' into 'OTR'.
    ''' </summary>
    Private Function GetViewVwAdmSaacxcDs() As String
        Return "CREATE OR ALTER VIEW [dbo].[VW_ADM_SAACXC_DS] WITH ENCRYPTION AS SELECT Distinct CASE WHEN A.TipoCxC=10 THEN 'FAC' WHEN A.TipoCxC=21 AND A.EsReten=1 THEN 'RetISLR' WHEN A.TipoCxC=20 THEN 'N/D' WHEN A.TipoCxC=31 THEN 'N/C' WHEN A.TipoCxC=41 THEN 'PAG' WHEN A.TipoCxC=50 THEN 'ADE' WHEN A.TipoCxC=60 THEN 'GIR' WHEN A.TipoCxC=70 THEN 'CUO' WHEN A.TipoCxC=81 THEN 'RetIVA' WHEN A.TipoCxC=82 THEN 'RetIVA' ELSE 'OTR' END AS 'TipoDoc',A.NumeroD,CASE WHEN A.TipoCxc=21 AND A.EsReten=1 AND T.EsCorrel=1 THEN P.Descrip ELSE A.Document END AS Document,A.CodClie,C.Descrip Desclie,C.TipoCli,A.NroCtrol,A.FechaE,A.FechaI,A.FechaV,ISNULL(A.MontoNeto,0) AS Monto,ISNULL(A.MtoTax,0) AS MtoTax,ISNULL(A.Monto,0) AS MtoTotal,ISNULL(A.Factor,0) AS Factor,ISNULL(A.Saldo,0) AS Saldo,ISNULL(A.SaldoMEx,0) AS SaldoMEx,ISNULL(A.NumeroN,'') NumeroN,ISNULL(A.NroUnico,'') NroUnico,A.TipoCxc,IIF(ISNULL(E.TipoTraE,'')='',A.TipoTraE,E.TipoTraE) AS TipoTraE,E.OrdenC,A.Notas1,A.Notas2,A.Notas3,A.Notas4,A.Notas5,A.Notas6,A.Notas7,A.Notas8,A.Notas9,A.Notas10,A.CodOper,B.Descrip DesOper,A.CodUsua,D.Descrip DesUsua,ISNULL(T.Formato,'') as Formato,A.EsLibroI FROM dbo.SAACXC A WITH (NOLOCK) LEFT JOIN SAOPER B WITH (NOLOCK) ON B.CodOper=A.CodOper LEFT JOIN SACLIE C WITH (NOLOCK) ON C.CodClie=A.CodClie LEFT JOIN SSUSRS D WITH (NOLOCK) ON D.CodUsua=A.CodUsua LEFT JOIN SAFACT E WITH (NOLOCK) ON E.NumeroD=A.NumeroD AND E.TipoFac='A' AND A.TipoCxc='10' LEFT JOIN SAPAGCXC P ON P.nroppal=A.NroUnico LEFT JOIN SATAXES T ON T.CodTaxs=P.CodRete"
    End Function

    ''' <summary>
    ''' Returns VW_ADM_ISLR_XML_DS. A CTE takes SAACXP rows of TipoCxP '21' joined to their SAPAGCXP
    ''' lines that have EsReten 1 and a CodRete other than 'IVA', and finds the withheld document
    ''' through NroRegi. The outer SELECT keeps rows with a non-empty NumeroFactura whose tax is not
    ''' flagged EsCorrel, that is, TipoRet 'ISLR'.
    ''' </summary>
    Private Function GetViewVwAdmIsLrXmlDs() As String
        ' PorcentajeRetencion takes the rate from SARGORET group NroUnico 2 when it is non-zero.
        ' Otherwise it is Monto*100/BaseReten with a zero base replaced by 1; 30 withheld on a
        ' base of 1000 gives 3.00. Sustraendo comes from SATAXES for providers whose ID3 starts
        ' with 'V' and from the detail line for all others. Signo is +1 when the withheld document
        ' is TipoCxP 10, otherwise -1. RifRetenido is ID3 without hyphens, and Periodo is FechaE
        ' formatted as yyyyMM.
        Return "CREATE OR ALTER VIEW [dbo].[VW_ADM_ISLR_XML_DS] WITH ENCRYPTION AS WITH RETENCIONES AS (SELECT FORMAT(RETE.FechaE,'yyyyMM') Periodo,REPLACE(PROV.ID3,'-','') AS RifRetenido,FACT.NumeroD AS NumeroFactura,FACT.NroCtrol AS NumeroControl,CONVERT(VARCHAR,RETE.FechaE,103) AS FechaOperacion,DOCR.CodRete AS CodigoConcepto,CAST(DOCR.BaseReten AS decimal(16,2)) AS MontoOperacion,CASE WHEN CAST(ISNULL(GRET.Monto,0) AS decimal(16,2))=0 THEN CAST(ISNULL(DOCR.Monto,0)*100/IIF(ISNULL(DOCR.BaseReten,0)=0,1,DOCR.BaseReten) AS DECIMAL(28,2)) ELSE CAST(ISNULL(GRET.Monto,0) AS decimal(16,2)) END AS PorcentajeRetencion,ISNULL(IIF(SUBSTRING(PROV.ID3,1,1)='V',(SELECT TOP 1 Sustraendo FROM SATAXES WHERE CodTaxs=DOCR.CodRete),CAST(DOCR.Sustraendo AS decimal(16,2))),0) AS Sustraendo,DOCR.CodOper,RETE.NroUnico,PROV.CodProv,PROV.Descrip,PROV.Email,RETE.TipoCxP,IIF(FACT.TipoCxP=10,1,-1) Signo,COMP.Factor,CASE WHEN TX.EsCorrel=1 THEN 'MUN' ELSE 'ISLR' END TipoRet FROM SAACXP RETE LEFT JOIN SAPAGCXP DOCR ON DOCR.NroPpal=RETE.NroUnico LEFT JOIN SATAXES TX ON TX.CodTaxs=DOCR.CodRete LEFT JOIN SAACXP FACT ON FACT.NroUnico=DOCR.NroRegi LEFT JOIN SAPROV PROV ON PROV.CodProv=RETE.CodProv LEFT JOIN SACOMP COMP ON COMP.NumeroD=FACT.NumeroD AND COMP.CodProv=FACT.CodProv AND COMP.TipoCom IN('H','I') LEFT JOIN SARGORET GRET ON DOCR.CodRete=GRET.CodTaxs AND GRET.NroUnico=2 WHERE DOCR.EsReten=1 AND (ISNULL(DOCR.CodRete,'')<>'IVA') AND RETE.TipoCxP='21') SELECT * FROM RETENCIONES WHERE LEN(NumeroFactura)>0 AND TipoRet='ISLR'"
    End Function

    ''' <summary>
    ''' Returns VW_ADM_RETIVA_TXT_DS over SAACXP rows of TipoCxP 81 and 82. The withheld document is
    ''' found by matching NumeroN to another SAACXP row of type 10 or 31, which supplies the
    ''' amounts, and to SACOMP types H or I, which supply the control number. Amounts on type 82
    ''' rows come out negative.
    ''' </summary>
    Private Function GetViewVwAdmRetivaTxtDs() As String
        ' NroReten keeps NumeroD when it already starts with the four-digit year of FechaE;
        ' otherwise it prefixes the year and a two-digit month, so NumeroD 00000123 dated in March
        ' of year YYYY becomes YYYY0300000123. Reten takes eight characters from position 7 of a
        ' NumeroD longer than 8 and casts them to INT, so a stored YYYY0300000123 gives 123.
        ' AlicReten is RetenIVA*100/MtoTax, so 75 withheld on a tax of 100 gives 75.00; NULLIF
        ' turns a zero tax into NULL and ISNULL then gives 0 instead of a division error.
        Return "CREATE OR ALTER VIEW [dbo].[VW_ADM_RETIVA_TXT_DS] WITH ENCRYPTION AS SELECT CONVERT(varchar,RETE.FechaI,23) AS FechaDoc,CONVERT(varchar,RETE.FechaE,23) AS FechaR,PROV.ID3,PROV.Descrip,CASE WHEN SUBSTRING(RETE.NumeroD,1,4)=CONVERT(VARCHAR(4),YEAR(RETE.FechaE)) THEN RETE.NumeroD ELSE CONCAT(CONVERT(VARCHAR(4),YEAR(RETE.FechaE)),CONVERT(VARCHAR(4),FORMAT(MONTH(RETE.FechaE),'00')),RETE.NumeroD) END AS NroReten,ISNULL(RETE.monto,0)*IIF(RETE.TipoCxP IN('82','21'),-1,1) AS MtoReten,ISNULL(ROUND(CAST(ISNULL(RETE.RetenIVA,0)*100.0/NULLIF(ISNULL(RETE.MtoTax,0),0) AS DECIMAL(28,2)),2),0) AS AlicReten,CASE WHEN RETE.TipoCxP=81 THEN '01-FAC' WHEN RETE.TipoCxP=82 THEN '03-N/C' END AS TipoDoc,RETE.TipoCxP,RETE.NumeroN AS Doc,CASE WHEN RETE.TipoCxP=82 THEN rete.NumeroN ELSE '0' END AS DocAfect,ISNULL(ISNULL(COMP1.NroCtrol,COMP.NroCtrol),RETE.NumeroN) AS NroCtrol,ISNULL(COMP.BaseImpo,0)*IIF(RETE.TipoCxP IN('82','21'),-1,1) AS BaseImpo,ISNULL(COMP.MtoTax,0)*IIF(RETE.TipoCxP IN('82','21'),-1,1) AS Impuesto,ISNULL(COMP.TExento,0)*IIF(RETE.TipoCxP IN('82','21'),-1,1) AS Exento,ISNULL(COMP.BaseImpo+COMP.TExento+COMP.MtoTax,0)*IIF(RETE.TipoCxP IN('82','21'),-1,1) AS MtoTotal,ISNULL(CAST(ROUND((ISNULL(COMP.MtoTax,0)*100.0/NULLIF(COMP.BaseImpo,0)),0) AS DECIMAL(28,2)),0) AS AlicIVA,CASE WHEN LEN(RETE.NumeroD)>8 THEN CAST(SUBSTRING(RETE.NumeroD,7,8) AS INT) ELSE RETE.NumeroD END AS Reten,FORMAT(RETE.FechaE,'yyyyMM') AS Periodo,RETE.NroUnico,RETE.CodProv,PROV.Email,IIF(RETE.TipoCxP=81,1,-1) AS Signo,ISNULL(COMP.Factor,RETE.Factor) AS Factor FROM SAACXP RETE LEFT JOIN SAPROV PROV ON PROV.CodProv=RETE.CodProv LEFT JOIN SAACXP COMP ON COMP.NumeroD=RETE.NumeroN AND COMP.CodProv=RETE.CodProv AND COMP.TipoCxP IN('10','31') LEFT JOIN SACOMP COMP1 ON COMP1.NumeroD=RETE.NumeroN AND COMP1.CodProv=RETE.CodProv AND COMP1.TipoCom IN('H','I') LEFT JOIN (SELECT NroPpal,SUM(MtoTax) AS AlicIVA FROM SATAXCXP GROUP BY NroPpal) TAXC ON TAXC.NroPpal=RETE.NroUnico WHERE RETE.TipoCxP IN(81,82)"
    End Function

    ''' <summary>
    ''' Returns a plain CREATE VIEW, unlike its neighbours. Once VW_ADM_SACOMP_DS exists, every
    ''' later pass fails in NonQueryDDL and the stored definition stays, so edits to this text reach
    ''' only branches that lack the view. It lists SACOMP types S, L, J, K and M with a short code
    ''' in TipoDoc, a spelled-out label followed by NumeroD in Document, and FechaV falling back to
    ''' FechaE.
    ''' </summary>
    Private Function GetViewVwAdmSacompDs() As String
        Return "CREATE VIEW [dbo].[VW_ADM_SACOMP_DS] WITH ENCRYPTION AS SELECT CASE WHEN TipoCom='S' THEN 'COTZ' WHEN TipoCom='L' THEN 'O/C' WHEN TipoCom='J' THEN 'N/E' WHEN TipoCom='K' THEN 'DEV N/E' WHEN TipoCom='M' THEN 'ESP' ELSE 'OTR' END 'TipoDoc',NumeroD,CASE WHEN A.TipoCom='S' THEN 'COTIZACION Nº  ' WHEN A.TipoCom='L' THEN 'ORDEN COMPRA Nº  ' WHEN A.TipoCom='J' THEN 'NOTA ENTREGA Nº  ' WHEN A.TipoCom='K' THEN 'DEVOLUCION DE NOTA DE ENTREGA Nº  ' WHEN A.TipoCom='M' THEN 'DOCUMENTO EN ESPERA Nº  ' ELSE 'OTR' END+A.NumeroD AS 'Document',A.CodProv,A.Descrip DesProv,A.NroCtrol,A.FechaE,ISNULL(A.FechaV,A.FechaE) AS FechaV,ISNULL(A.Monto,0) AS Monto,ISNULL(A.MtoTax,0) AS MtoTax,ISNULL(A.MtoTotal,0) AS MtoTotal,ISNULL(A.Factor,0) AS Factor,A.TipoCom,A.NumeroN,A.NroUnico,A.OrdenC,A.Notas1,A.Notas2,A.Notas3,A.Notas4,A.Notas5,A.Notas6,A.Notas7,A.Notas8,A.Notas9,A.Notas10,A.CodOper,B.Descrip DesOper,A.CodUsua,C.Descrip DesUsua FROM dbo.SACOMP A WITH (NOLOCK) LEFT JOIN SAOPER B WITH (NOLOCK) ON B.CodOper=A.CodOper LEFT JOIN SSUSRS C WITH (NOLOCK) ON C.CodUsua=A.CodUsua WHERE TipoCom IN('S','L','J','K','M')"
    End Function

    Private Function GetViewItemsInvDs() As String
        Return "CREATE OR ALTER View [dbo].[ITEMS_INV_DS] AS SELECT I.FechaE AS Fecha,I.NumeroD,I.TipoFac AS TIPO,F.Descrip,I.CodItem,I.CodUbic,I.Cantidad*CASE WHEN I.TipoFac IN('A','C') THEN -1 ELSE 1 END AS Cantidad,I.Costo,I.EsUnid FROM SAITEMFAC I INNER JOIN SAFACT F ON F.NumeroD=I.NumeroD AND F.TipoFac=I.TipoFac WHERE I.TipoFac IN('A','B','C','D') UNION ALL SELECT I.FechaE AS Fecha,I.NumeroD,I.TipoCom AS TIPO,F.Descrip,I.CodItem,I.CodUbic,I.Cantidad*CASE WHEN I.TipoCom IN('I','K') THEN -1 ELSE 1 END AS Cantidad,I.Costo,I.EsUnid FROM SAITEMCOM I INNER JOIN SACOMP F ON F.NumeroD=I.NumeroD AND F.TipoCom=I.TipoCom AND F.CodProv=I.CodProv WHERE I.TipoCom IN('H','I','J','K') UNION ALL SELECT I.FechaE AS Fecha,I.NumeroD,I.TipoOpI AS TIPO,F.Respon,I.CodItem,I.CodUbic,I.Cantidad*CASE WHEN I.TipoOpI IN('N','P') THEN -1 ELSE 1 END AS Cantidad,I.Costo,I.EsUnid FROM SAITEMOPI I INNER JOIN SAOPEI F ON F.NumeroD=I.NumeroD AND F.TipoOpI=I.TipoOpI WHERE I.TipoOpI IN('T','P','O','N')"
    End Function

    ''' <summary>
    ''' Returns invoice line detail for SAFACT types A to D, with the document's Signo applied to
    ''' amounts and quantities. Product or service master data is merged with ISNULL, product value
    ''' first. TotPrecio spreads Descto1+Descto2 over each line in proportion to its price, reducing
    ''' it by (D1+D2)*Precio/(Monto+D1+D2). With Precio 100, discounts of 10 and Monto 90, the line
    ''' price becomes 100-10*100/100 = 90, and 2 units give TotPrecio 180. Utilidad subtracts Costo
    ''' from that reduced price before multiplying by quantity.
    ''' </summary>
    Private Function GetViewVwAdmItemsFacturaDs() As String
        ' NULLIF makes the discount share NULL when the denominator is 0, and ISNULL turns that
        ' into no reduction. ESFREEP is 1 when the item description starts with '?'. FACTOR maps a
        ' stored 0 or NULL to 1. ExActual reads Existen when EsUnid is 0 and ExUnidad otherwise.
        Return "CREATE OR ALTER View [dbo].[VW_ADM_ITEMSFACTURA_DS] AS SELECT it.CodSucu,it.TipoFac,it.NumeroD,it.coditem,it.signo,ISNULL(pr.codinst,sr.codinst) AS CodInst,it.Descrip1,it.Descrip2,it.Descrip3,it.Descrip4,it.Descrip5,it.Descrip6,it.Descrip7,it.Descrip8,it.Descrip9,it.Descrip10,it.nrolinea,it.nrolineac,it.EsServ,F.CodOper,F.CodClie,F.CodVend,F.CodUsua,F.CodEsta,it.CodMeca,F.Signo*it.priceO AS PriceO,F.Signo*It.MtoTax AS MtoTax,F.Signo*it.precio AS Precio,F.Signo*it.Cantidad*(IT.Precio-ISNULL((F.Descto1+F.Descto2)*IT.Precio/NULLIF(F.Monto+F.Descto1+F.Descto2,0),0)) AS TotPrecio,F.Signo*IT.Cantidad*((IT.Precio-ISNULL((F.Descto1+F.Descto2)*IT.Precio/NULLIF(F.Monto+F.Descto1+F.Descto2,0),0))-IT.Costo) AS Utilidad,it.EsUnid,it.DEsComp,it.EsExento,it.CantMayor,F.Signo*it.Cantidad AS Cantidad,it.CantidadA,it.codUbic,it.nroUnicoL,It.Descto,it.MtoTaxO,F.Signo*it.Costo AS Costo,F.Signo*It.Cantidad*it.Costo AS TotCosto,ISNULL(it.NroLote,'') AS NroLote,it.fechaL,it.Fechav AS FechaVL,F.FechaE AS FechaEF,F.Fechav AS FechaVF,(CASE SUBSTRING(ISNULL(PR.DESCRIP,sr.descrip),1,1) WHEN '?' THEN 1 ELSE 0 END) AS ESFREEP,ISNULL(IIF(it.esunid=0,pr.Existen,pr.ExUnidad),0) AS ExActual,ISNULL(pr.DEsLote,0) AS DEsLote,ISNULL(pr.DEsSeri,0) AS DEsSeri,ISNULL(Pr.DEsVence,0) AS DEsVence,ISNULL(pr.EsPesa,0) AS EsPesa,ISNULL(pr.tara,0) AS Tara,ISNULL(IIF(F.factor=0,1,F.factor),1) AS FACTOR,ISNULL(pr.Unidad,sr.Unidad) AS Unidad,ISNULL(pr.undempaq,'') AS UndEmpaq,ISNULL(pr.cantempaq,0) AS CantEmpaq,ISNULL(pr.exdecimal,0) AS ExDecimal,ISNULL(pr.refere,sr.clase) AS Refere,ISNULL(pr.precio1,sr.precio1) AS Precio1,ISNULL(pr.precio2,sr.precio2) AS Precio2,ISNULL(pr.precio3,sr.precio3) AS Precio3,ISNULL(Pr.precioU,0) AS PrecioU,ISNULL(PR.Preciou2,0) AS PrecioU2,ISNULL(PR.Preciou3,0) AS PrecioU3,ISNULL(PR.Peso,0) AS Peso,ISNULL(PR.Volumen,0) AS Volumen,ISNULL(PR.UndVol,'') AS UndVol,ISNULL(pr.costpro,sr.costo) AS CostPro,ISNULL(pr.costAct,sr.costo) AS CostAct,ISNULL(pr.esImport,sr.EsImport) AS EsImport,ISNULL(0,sr.UsaServ) AS UsaServ FROM saitemfac it WITH (NOLOCK) INNER JOIN SAFACT F ON (it.codSucu=f.codsucu) AND (F.TIPOFAC=IT.TIPOFAC) AND (F.NUMEROD=IT.NUMEROD) LEFT JOIN SATAXITF TX ON (it.codSucu=TX.codsucu) AND (IT.TIPOFAC=TX.TIPOFAC) AND (IT.NUMEROD=TX.NUMEROD) AND (IT.NROLINEA=TX.NROLINEA) LEFT JOIN SAPROD PR ON it.coditem=pr.codprod LEFT JOIN SASERV SR ON it.coditem=sr.codserv WHERE (IT.TipoFac IN('A','B','C','D'))"
    End Function

    ''' <summary>
    ''' Returns the sales IVA book over SAFACT types A ('FAC') and B ('N/C'), inner-joined to their
    ''' SATAXVTA row with CodTaxs 'IVA', so documents without such a row are left out. Customers of
    ''' TipoCli 0 or 4 fill the ...C columns and TipoCli 1 fills the ...NC columns; any other type
    ''' shows zero in both. Amounts carry Signo, the Porct columns take V.MtoTax without it, and the
    ''' withholding columns are fixed at 0 or NULL.
    ''' </summary>
    Private Function GetViewVwAdmDsLibroIvaVentas() As String
        Return "CREATE OR ALTER VIEW [dbo].[VW_ADM_DS_LIBROIVAVENTAS] AS SELECT F.FechaE AS Fecha,F.ID3 RIF,C.Descrip AS Descripcion,F.TipoFac AS Tipo,CASE F.TipoFac WHEN 'A' THEN 'FAC' WHEN 'B' THEN 'N/C' END AS TipoDoc,CASE F.TipoFac WHEN 'A' THEN '01-REG' WHEN 'B' THEN '03-REG' END AS TipoTran,F.NumeroD AS Numero,F.NroCtrol AS NroCtrol,F.CodOper,F.CodUbic,IIF(F.TipoFac='B',F.NumeroR,'') AS NroDocAfectado,(F.Monto+F.MtoTax)*F.Signo AS Total,F.TExento*F.Signo AS Exento,CASE WHEN C.TipoCli IN(0,4) THEN V.TGravable*F.Signo ELSE 0 END AS BaseImpoC,CASE WHEN C.TipoCli IN(0,4) THEN V.Monto*F.Signo ELSE 0 END AS ImpuestoC,CASE WHEN C.TipoCli IN(0,4) THEN V.MtoTax ELSE 0 END AS PorctC,CASE WHEN C.TipoCli=1 THEN V.TGravable*F.Signo ELSE 0 END AS BaseImpoNC,CASE WHEN C.TipoCli=1 THEN V.Monto*F.Signo ELSE 0 END AS ImpuestoNC,CASE WHEN C.TipoCli=1 THEN V.MtoTax ELSE 0 END AS PorctNC,0 AS BaseReten,0 AS IVARetenido,0 AS PorctRetIVA,NULL AS NComprobante,NULL AS FechaRet FROM SAFACT F INNER JOIN SACLIE C ON F.CodClie=C.CodClie INNER JOIN SATAXVTA V ON V.NumeroD=F.NumeroD AND F.TipoFac=V.TipoFac AND V.CodTaxs='IVA' WHERE F.TipoFac IN('A','B')"
    End Function

    ''' <summary>
    ''' Returns an AFTER INSERT trigger on SACOMP that swaps FechaE and FechaI when FechaI is the
    ''' later one, so the saved row never has FechaI after FechaE. A purchase entered with FechaE on
    ''' the 10th and FechaI on the 12th is stored with FechaE on the 12th and FechaI on the 10th.
    ''' The row is found again by NroUnico. It is installed only when verSistema is at least
    ''' 9070300.
    ''' </summary>
    Private Function GetTriggerFechaCompra() As String
        Return "CREATE OR ALTER TRIGGER FECHA_COMPRA ON SACOMP AFTER INSERT AS BEGIN DECLARE @FECHAE DATETIME=(SELECT FechaE FROM INSERTED),@FECHAI DATETIME=(SELECT FechaI FROM INSERTED),@NROUNICO INT=(SELECT NroUnico FROM INSERTED); IF @FECHAI>@FECHAE BEGIN UPDATE SACOMP SET FechaI=@FECHAE,FechaE=@FECHAI WHERE NroUnico=@NROUNICO END END"
    End Function

    ''' <summary>
    ''' The same date swap for SAACXP, keyed by NroUnico and installed together with FECHA_COMPRA
    ''' under the same test.
    ''' </summary>
    Private Function GetTriggerFechaCxp() As String
        Return "CREATE OR ALTER TRIGGER FECHA_CXP ON SAACXP AFTER INSERT AS BEGIN DECLARE @FECHAE DATETIME=(SELECT FechaE FROM INSERTED),@FECHAI DATETIME=(SELECT FechaI FROM INSERTED),@NROUNICO INT=(SELECT NroUnico FROM INSERTED); IF @FECHAI>@FECHAE BEGIN UPDATE SAACXP SET FechaI=@FECHAE,FechaE=@FECHAI WHERE NroUnico=@NROUNICO END END"
    End Function

    Private Function GetViewVwAdmDsLibroComprasIva() As String
        ' PorctReten is RetenIVA/MtoTax*100 rounded to two places, so 12 over 16 gives 75; it is 0
        ' when there is no tax. DifRetencion is the part of the tax not withheld. TotalNacional
        ' and TotalImportado split the same net amount by provider TipoPrv 0 or 1.
        ' Expediente_de_Importacion holds NumeroD only for provider G200003030. The IVA8 and IVA31
        ' breakdown columns are constant zeros.
        Return "CREATE OR ALTER VIEW [dbo].[VW_ADM_DS_LIBROCOMPRASIVA] AS SELECT P.TipoPRv,'0' AS DBZ,C.CODSUCU,C.TipoCom AS Tipo,(CASE WHEN C.Tipocom IN('H','X') THEN '01-REG' ELSE '03-AJU' END) AS TipoReg,C.FechaE AS FechaPosteo,C.FechaI AS FechaDocumento,C.FechaT AS FechaTran,C.ID3 AS RIF,C.CODPROV AS CodProveedor,C.NumeroD AS NumeroCompra,C.Descrip,C.CodOper,(CASE WHEN C.Tipocom IN('H','X') THEN 'FAC' ELSE (CASE ISNULL((SELECT CORRELUNC FROM SACONF),0) WHEN 1 THEN 'N/C' ELSE 'DEV' END) END) AS TipoDoc,C.NumeroD AS NumeroDoc,(CASE WHEN C.TIPOCOM='I' THEN C.NumeroN ELSE NULL END) AS DocAfectado,C.NroCtrol,CASE WHEN C.CODPROV='G200003030' THEN C.NumeroD ELSE '' END AS Expediente_de_Importacion,C.Signo*(CASE WHEN P.TIPOPRV=0 THEN (C.Monto+C.Fletes-(C.Descto1+C.Descto2)) ELSE 0 END) AS TotalNacional,C.Signo*(CASE WHEN P.TIPOPRV=1 THEN (C.Monto+C.Fletes-(C.Descto1+C.Descto2)) ELSE 0 END) AS TotalImportado,(C.Signo*(C.Monto+C.Fletes-(C.Descto1+C.Descto2)))*IIF(C.TipoCom='X',C.Factor,1) AS TotalCompraSinIVA,(C.Signo*(C.Monto+C.Fletes+C.MtoTax-(C.Descto1+C.Descto2)))*IIF(C.TipoCom='X',C.Factor,1) AS TotalCompraConIVA,(C.Signo*C.MtoTax)*IIF(C.TipoCom='X',C.Factor,1) AS TotalAlicuota,(C.Signo*C.TExento)*IIF(C.TipoCom='X',C.Factor,1) AS MtoExento,(C.Signo*(C.TGravable+C.TGravable0))*IIF(C.TipoCom='X',C.Factor,1) AS TotalGravable,(C.Signo*C.MtoTax)*IIF(C.TipoCom='X',C.Factor,1) AS TotalIVA,0 AS MtoGravable_IVA,0 AS Monto_IVA,0 AS Alicuota_IVA,0 AS MtoGravableImpo_IVA,0 AS MontoImpo_IVA,0 AS AlicuotaImpo_IVA,0 AS MtoGravable_IVA8,0 AS Monto_IVA8,0 AS Alicuota_IVA8,0 AS MtoGravableImpo_IVA8,0 AS MontoImpo_IVA8,0 AS AlicuotaImpo_IVA8,0 AS MtoGravable_IVA31,0 AS Monto_IVA31,0 AS Alicuota_IVA31,0 AS MtoGravableImpo_IVA31,0 AS MontoImpo_IVA31,0 AS AlicuotaImpo_IVA31,0 AS BASERETENCION,(C.Signo*C.RetenIVA)*IIF(C.TipoCom='X',C.Factor,1) AS RetencionIVA,(CASE WHEN C.MtoTax<>C.RetenIVA THEN C.Signo*(C.MtoTax-C.RetenIVA) ELSE 0 END)*IIF(C.TipoCom='X',C.Factor,1) AS DifRetencion,(CASE WHEN C.MtoTax<>0 THEN C.Signo*ROUND(C.RetenIVA/C.MtoTax*100,2) ELSE 0 END) AS PorctReten,C.NUMEROR AS NroRetencion,(select top 1 fechae from SAACXP p where p.NumeroD=c.NumeroR) AS FechaRetencion FROM SACOMP C WITH (NOLOCK) LEFT JOIN SAPROV P ON C.CodProv=P.CodProv WHERE (C.TipoCom IN('H','I','X')) AND (C.EsLibroI=1) AND C.Factor>1"
    End Function

    ''' <summary>
    ''' Runs the whole migration. It contains no Await, so it runs to completion on the thread that
    ''' calls it, the Task.Run worker from Timer1_Tick. Work on the master database uses
    ''' CadenaConex. Work on a branch uses CadenaConexProbar, rebuilt for each branch row. An
    ''' exception escaping any step is caught once at the bottom and logged, which ends the run at
    ''' that point.
    ''' </summary>
    Private Async Function EjecutarMigracion() As Task
        Try
            Dim dirE = Environment.CurrentDirectory + "\"
            ' A branch whose sucursales.Revision is 123 is migrated and then stamped 124; one
            ' already at 124 is skipped. Raising this number is what makes every reachable branch
            ' run the pass again.
            revisionVersion = 124 ' subir con cada actualización SQL
            ' Captures the label text into versionRBD. CodUsuarioWEB is read with GetSetting and
            ' is "0" when no value has been saved.
            versionRBD = lblVersion.Text
            CodUsuarioWEB = GetSetting("Ariad_Prices", "Counts", "CodUsuarioWEB", "0")

            ' Removes the file before any step runs; the Exists check skips the delete when there
            ' is no file.
            If IO.File.Exists("C:\SolreRel\log_splash.txt") Then IO.File.Delete("C:\SolreRel\log_splash.txt")
            Dim verSplash = lblVersion.Text
            Select Case verSplash
                Case "8.0.2.7", "8.0.2.8"

                    ActualizarEstado("Actualizando base de datos maestra...")
                    ' DS_HISTORY is created with its base columns only. The guarded ALTER batch a
                    ' few statements down adds the rest, whether the table was just created or
                    ' already existed.
                    If Not ExisteTabla("DS_HISTORY", CadenaConex) Then
                        NonQueryDDL("CREATE TABLE [dbo].[DS_HISTORY]([Id] [int] IDENTITY(1,1) NOT NULL,[Empresa] [varchar](200) NOT NULL,[Usuario] [varchar](100) NOT NULL,[Dolar] [decimal](28,5) default 0 not null,[Fecha] [varchar](50) default '01/01/2021' not null, CONSTRAINT [DS_HISTORY_IX0] PRIMARY KEY CLUSTERED ([Id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConex)
                    End If
                    ' One batch adds each missing sucursales column, each addition guarded by IF
                    ' NOT EXISTS on sys.columns, so it changes nothing once the columns exist. The
                    ' branch loop below reads several of these columns (Revision, TipoConex,
                    ' ActDolarRef, ActUtilidadInstancia), so this batch has to run before that
                    ' query. A NOT NULL column added to a table that already has rows needs a
                    ' default, which is why each such addition here carries one.
                    NonQueryDDL("
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='coniva')
                            ALTER TABLE [dbo].[sucursales] ADD coniva bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='precio1')
                            ALTER TABLE [dbo].[sucursales] ADD precio1 bit not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='precio2')
                            ALTER TABLE [dbo].[sucursales] ADD precio2 bit not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='precio3')
                            ALTER TABLE [dbo].[sucursales] ADD precio3 bit not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActCompra')
                            ALTER TABLE [dbo].[sucursales] ADD ActCompra bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActCxC')
                            ALTER TABLE [dbo].[sucursales] ADD ActCxC bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActNeIva')
                            ALTER TABLE [dbo].[sucursales] ADD ActNeIva bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='EsMonedaClie')
                            ALTER TABLE [dbo].[sucursales] ADD EsMonedaClie bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='EsMonedaProv')
                            ALTER TABLE [dbo].[sucursales] ADD EsMonedaProv bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActPresupuesto')
                            ALTER TABLE [dbo].[sucursales] ADD ActPresupuesto bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActSAACXC')
                            ALTER TABLE [dbo].[sucursales] ADD ActSAACXC bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActSAACXP')
                            ALTER TABLE [dbo].[sucursales] ADD ActSAACXP bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActSP')
                            ALTER TABLE [dbo].[sucursales] ADD ActSP bit not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='TipoConex')
                            ALTER TABLE [dbo].[sucursales] ADD TipoConex int not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='UsaDepo')
                            ALTER TABLE [dbo].[sucursales] ADD UsaDepo bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='CodDepo')
                            ALTER TABLE [dbo].[sucursales] ADD CodDepo varchar(15) null;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='NeVisible')
                            ALTER TABLE [dbo].[sucursales] ADD NeVisible bit not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='CodUserDepo')
                            ALTER TABLE [dbo].[sucursales] ADD CodUserDepo varchar(15) null;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ConIvaCosto')
                            ALTER TABLE [dbo].[sucursales] ADD ConIvaCosto bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='preciou1')
                            ALTER TABLE [dbo].[sucursales] ADD preciou1 bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='preciou2')
                            ALTER TABLE [dbo].[sucursales] ADD preciou2 bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='preciou3')
                            ALTER TABLE [dbo].[sucursales] ADD preciou3 bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='costo')
                            ALTER TABLE [dbo].[sucursales] ADD costo bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='redondeo')
                            ALTER TABLE [dbo].[sucursales] ADD redondeo int not null default '5';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActUtilidadInstancia')
                            ALTER TABLE [dbo].[sucursales] ADD ActUtilidadInstancia bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActDolarRef')
                            ALTER TABLE [dbo].[sucursales] ADD ActDolarRef smallint not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActDolarRefPvp')
                            ALTER TABLE [dbo].[sucursales] ADD ActDolarRefPvp bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActRefPvpIva')
                            ALTER TABLE [dbo].[sucursales] ADD ActRefPvpIva bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='CodTipoBd')
                            ALTER TABLE sucursales ADD [CodTipoBd] [varchar](10) DEFAULT '01' NOT NULL;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='costopro')
                            ALTER TABLE [dbo].[sucursales] ADD costopro bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='costoant')
                            ALTER TABLE [dbo].[sucursales] ADD costoant bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='UsaProdImp')
                            ALTER TABLE [dbo].[sucursales] ADD UsaProdImp bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='Revision')
                            ALTER TABLE [dbo].[sucursales] ADD Revision integer not null default 0;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActProrrateoCompra')
                            ALTER TABLE [dbo].[sucursales] ADD ActProrrateoCompra bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='verPreciosModuloAct')
                            ALTER TABLE [dbo].[sucursales] ADD verPreciosModuloAct bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='p1')
                            ALTER TABLE [dbo].[sucursales] ADD p1 int not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='p2')
                            ALTER TABLE [dbo].[sucursales] ADD p2 int not null default '2';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='p3')
                            ALTER TABLE [dbo].[sucursales] ADD p3 int not null default '3';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='pu1')
                            ALTER TABLE [dbo].[sucursales] ADD pu1 int not null default '1';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='pu2')
                            ALTER TABLE [dbo].[sucursales] ADD pu2 int not null default '2';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='pu3')
                            ALTER TABLE [dbo].[sucursales] ADD pu3 int not null default '3';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='decimalesFactor')
                            ALTER TABLE [dbo].[sucursales] ADD decimalesFactor int not null default '2';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='audPrecio10')
                            ALTER TABLE [dbo].[sucursales] ADD audPrecio10 bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ActCostoCompraRef')
                            ALTER TABLE [dbo].[sucursales] ADD ActCostoCompraRef bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='comprasImportadasLibro')
                            ALTER TABLE [dbo].[sucursales] ADD comprasImportadasLibro bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='comprasTesoroLibro')
                            ALTER TABLE [dbo].[sucursales] ADD comprasTesoroLibro bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='factorCxC')
                            ALTER TABLE [dbo].[sucursales] ADD factorCxC bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='ocultarRef')
                            ALTER TABLE [dbo].[sucursales] ADD ocultarRef bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='notificar_factor')
                            ALTER TABLE [dbo].[sucursales] ADD notificar_factor bit not null default '0';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='telegram_token')
                            ALTER TABLE [dbo].[sucursales] ADD telegram_token varchar(100) null;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('sucursales') AND name='telegram_chat_id_adm')
                            ALTER TABLE [dbo].[sucursales] ADD telegram_chat_id_adm varchar(50) null;
                        UPDATE sucursales SET sivanova='0' WHERE sivanova is null;
                    ", CadenaConex)
                    ' Adds the later DS_HISTORY columns. FechaUpdate defaults to getdate(), which
                    ' gives existing rows a value for the NOT NULL column.
                    NonQueryDDL("
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_HISTORY') AND name='CodEsta')
                            ALTER TABLE [dbo].[DS_HISTORY] ADD CodEsta varchar(10) null;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_HISTORY') AND name='Ip')
                            ALTER TABLE [dbo].[DS_HISTORY] ADD Ip varchar(20) null;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_HISTORY') AND name='FechaUpdate')
                            ALTER TABLE [dbo].[DS_HISTORY] ADD FechaUpdate DateTime default getdate() NOT NULL;
                    ", CadenaConex)

                    ' DS_CONEX is created empty; after its columns are added, the code below makes
                    ' sure it holds the fixed service address.
                    If Not ExisteTabla("DS_CONEX", CadenaConex) Then
                        NonQueryDDL("CREATE TABLE [dbo].[DS_CONEX]([Id] [int] IDENTITY(1,1) NOT NULL,[url] [varchar](200) NOT NULL,[Activo] [bit] DEFAULT 0 NOT NULL, CONSTRAINT [DS_CONEX_IX0] PRIMARY KEY CLUSTERED ([Id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConex)
                    End If
                    ' Both columns are NOT NULL with defaults, so the ALTER also works on a table
                    ' that already has rows.
                    NonQueryDDL("
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_CONEX') AND name='Revision')
                            ALTER TABLE [dbo].[DS_CONEX] ADD Revision integer not null default 0;
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_CONEX') AND name='Version')
                            ALTER TABLE [dbo].[DS_CONEX] ADD Version varchar(10) not null default '8.0.2.8';
                    ", CadenaConex)
                    Dim dtconex As New DataTable
                    ' DataTable.Copy gives a separate table holding the rows, independent of the
                    ' one HacerQuery returned.
                    dtconex = BaseDatos.HacerQuery("SELECT * FROM DS_CONEX", CadenaConex).Copy
                    ' There are three cases. An empty table gets the fixed address as its only
                    ' row. A table that already contains it is left alone, extra rows included. A
                    ' table without it is truncated and reseeded, which removes any other
                    ' addresses.
                    If dtconex.Rows.Count = 0 Then
                        BaseDatos.NonQuery("INSERT INTO DS_CONEX (url,Activo) VALUES ('https://apis-servicio.example/api/v1/','1')", CadenaConex)
                    Else
                        Dim dtconexl As New DataTable
                        dtconexl = BaseDatos.HacerQuery("SELECT * FROM DS_CONEX WHERE url='https://apis-servicio.example/api/v1/'", CadenaConex).Copy
                        If dtconexl.Rows.Count = 0 Then
                            BaseDatos.NonQuery("TRUNCATE TABLE DS_CONEX", CadenaConex)
                            BaseDatos.NonQuery("INSERT INTO DS_CONEX (url,Activo) VALUES ('https://apis-servicio.example/api/v1/','1')", CadenaConex)
                        End If
                    End If

                    ' DS_Balanza_Conf follows the same create-then-add-columns pattern. The added
                    ' columns carry defaults such as '.' for separador_decimal and 'USD' for
                    ' moneda, and moneda is NOT NULL.
                    If Not ExisteTabla("DS_Balanza_Conf", CadenaConex) Then
                        NonQueryDDL("CREATE TABLE [dbo].[DS_Balanza_Conf]([Id] [int] IDENTITY(1,1) NOT NULL,[ruta] [varchar](200) NOT NULL,[hostname] [varchar](200) NOT NULL,[mac] [varchar](200) NOT NULL,[play] [smallint] DEFAULT 0 NOT NULL,[esserver] [smallint] DEFAULT 0 NOT NULL,[tipopvp] [varchar](2) null default '1', CONSTRAINT [DS_Balanza_Conf_IX0] PRIMARY KEY CLUSTERED ([Id] ASC) WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConex)
                    End If
                    NonQueryDDL("
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_Balanza_Conf') AND name='codbalanza')
                            ALTER TABLE [dbo].[DS_Balanza_Conf] ADD codbalanza varchar(2) null default '01';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_Balanza_Conf') AND name='balanza')
                            ALTER TABLE [dbo].[DS_Balanza_Conf] ADD balanza varchar(100) null default 'BALANZA DIBAL ( Tickets )';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_Balanza_Conf') AND name='separador_decimal')
                            ALTER TABLE [dbo].[DS_Balanza_Conf] ADD separador_decimal varchar(1) null default '.';
                        IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('DS_Balanza_Conf') AND name='moneda')
                            ALTER TABLE [dbo].[DS_Balanza_Conf] ADD moneda varchar(3) NOT null default 'USD';
                    ", CadenaConex)

                    ' This is dropped on every start; once the table is gone, the statement
                    ' simply fails. DS_MENU_USER_P keeps the permissions frmPermisoUser saves.
                    BaseDatos.NonQuery("DROP TABLE DS_MENU_USER", CadenaConex)

                    ' The primary key is Descrip, not CodMenu, so duplicate descriptions are
                    ' rejected while CodMenu numbers come from the IDENTITY.
                    If Not ExisteTabla("SolreRelMenu", CadenaConex) Then
                        NonQueryDDL("CREATE TABLE [dbo].[SolreRelMenu]([CodMenu] [int] IDENTITY(1,1) NOT NULL,[Descrip] [varchar](40) NOT NULL,[CodPadre] [int] NULL, PRIMARY KEY CLUSTERED ([Descrip] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConex)
                    End If

                    Dim lista As New DataTable
                    lista = BaseDatos.HacerQuery("SELECT * FROM SolreRelMenu", CadenaConex).Copy
                    ' Rebuilds the menu when it holds 65 rows or fewer. InsertarMenuItems writes
                    ' 66 rows, so a freshly seeded table is left alone on the next start and a
                    ' shorter table is wiped and reseeded. A new menu item reaches a database that
                    ' already has 66 rows only if this threshold is raised to at least 66.
                    If lista.Rows.Count = 0 OrElse lista.Rows.Count <= 65 Then
                        BaseDatos.NonQuery("TRUNCATE TABLE SolreRelMenu", CadenaConex)
                        InsertarMenuItems(CadenaConex)
                    End If

                    If Not ExisteTabla("DsPermisoMenu", CadenaConex) Then
                        NonQueryDDL("CREATE TABLE [dbo].[DsPermisoMenu]([CodNivel] [int] NULL,[CodMenu] [int] NULL,[Resp] [int] NOT NULL,[Clave] [int] NOT NULL DEFAULT 0) ON [PRIMARY]", CadenaConex)
                    End If

                    ' A plain CREATE PROCEDURE, so it takes effect only where the procedure does
                    ' not yet exist. The user's level is built by joining the character at
                    ' position 193 of SData2 with the one at position 77 of SData1 and converting
                    ' the pair to INT; characters '1' and '2' give 12. That number is matched to
                    ' DsPermisoMenu.CodNivel for the requested menu.
                    NonQueryDDL("CREATE PROCEDURE SP_DsPermisoMenu @CodUsua VARCHAR(20),@CodMenu INT WITH ENCRYPTION AS SELECT A.CodUsua, CONVERT(INT,CONCAT(SUBSTRING(A.SData2,193,1),SUBSTRING(A.SData1,77,1))) CodNivel, B.CodMenu, C.Descrip, B.Resp, B.Clave FROM SSUSRS A INNER JOIN DsPermisoMenu B ON B.CodNivel=CONVERT(INT,CONCAT(SUBSTRING(A.SData2,193,1),SUBSTRING(A.SData1,77,1))) INNER JOIN SolreRelMenu C ON C.CodMenu=B.CodMenu WHERE A.CodUsua=@CodUsua AND C.CodMenu=@CodMenu;", CadenaConex)

                    ' TempDsPermisoMenu is an ordinary table, not a # temporary one, and the next
                    ' batch leaves it in place. Dropping it first lets that batch's CREATE TABLE
                    ' succeed on every start.
                    NonQueryDDL("IF OBJECT_ID('dbo.TempDsPermisoMenu','U') IS NOT NULL DROP TABLE TempDsPermisoMenu;", CadenaConex)
                    ' Builds the full grid of menus times user levels in TempDsPermisoMenu, with
                    ' Resp 1 only for level 1 and Clave 0 everywhere. It then adds rows for any
                    ' menu or level that has none in DsPermisoMenu, and deletes rows for menus no
                    ' longer in SolreRelMenu and levels no longer in SSNIVL. Rows for known menus
                    ' and levels are not touched, so permissions set elsewhere survive. With 66
                    ' menus and 3 levels the grid has 198 rows.
                    NonQueryDDL("
                        CREATE TABLE TempDsPermisoMenu(CodNivel INT,CodMenu INT,Resp INT,Clave INT);
                        DECLARE @CODMENU SYSNAME
                        DECLARE cur_back CURSOR FOR SELECT CodMenu FROM SolreRelMenu ORDER BY CodMenu
                        OPEN cur_back
                        FETCH NEXT FROM cur_back INTO @CODMENU
                        WHILE @@fetch_status = 0
                        BEGIN
                            INSERT INTO TempDsPermisoMenu (CodNivel,CodMenu,Resp,Clave)
                            SELECT CodNivl,@CODMENU,CASE WHEN CodNivl IN(1) THEN 1 ELSE 0 END,0 FROM SSNIVL
                            FETCH NEXT FROM cur_back INTO @CODMENU
                        END;
                        CLOSE cur_back
                        DEALLOCATE cur_back;
                        INSERT DsPermisoMenu SELECT * FROM TempDsPermisoMenu WHERE CodMenu NOT IN (SELECT CodMenu FROM DsPermisoMenu);
                        INSERT DsPermisoMenu SELECT * FROM TempDsPermisoMenu WHERE CodNivel NOT IN (SELECT CodNivel FROM DsPermisoMenu GROUP BY CodNivel);
                        DELETE DsPermisoMenu WHERE CodMenu IN (SELECT CodMenu FROM DsPermisoMenu WHERE CodMenu NOT IN(SELECT CodMenu FROM TempDsPermisoMenu GROUP BY CodMenu) GROUP BY CodMenu);
                        DELETE DsPermisoMenu WHERE CodNivel IN (SELECT CodNivel FROM DsPermisoMenu WHERE CodNivel NOT IN(SELECT CodNivel FROM TempDsPermisoMenu GROUP BY CodNivel) GROUP BY CodNivel);
                    ", CadenaConex)

                    ' SolreRelCon is created once, with every data column as varchar(MAX).
                    If Not ExisteTabla("SolreRelCon", CadenaConex) Then
                        NonQueryDDL("CREATE TABLE [dbo].[SolreRelCon]([Id] [int] IDENTITY(1,1) NOT NULL,[date_now] [varchar](MAX) NULL,[date_exp] [varchar](MAX) NULL,[date_verify] [varchar](MAX) NULL,[day] [varchar](MAX) NULL, PRIMARY KEY CLUSTERED ([Id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]", CadenaConex)
                    End If

                    Dim ver As New DataTable
                    ' Removes user DSDS from SSUSRS whenever that user is present.
                    ver = BaseDatos.HacerQuery("SELECT * FROM SSUSRS WHERE CodUsua='DSDS'", CadenaConex).Copy
                    If ver.Rows.Count > 0 Then BaseDatos.NonQuery("DELETE FROM SSUSRS WHERE CodUsua='DSDS'", CadenaConex)

                    ActualizarEstado("Verificando sucursales...")
                    Dim dtsucursales As New DataTable
                    ' Only rows with TipoConex '1' are read, and only those whose Revision is
                    ' below revisionVersion get any work; the rest cost one comparison each.
                    dtsucursales = BaseDatos.HacerQuery("SELECT * FROM sucursales WHERE TipoConex='1'", CadenaConex).Copy
                    If dtsucursales.Rows.Count > 0 Then
                        For J = 0 To dtsucursales.Rows.Count - 1
                            If revisionVersion > dtsucursales.Rows(J).Item("Revision") Then
                                ' The connection string is built from the row's servidor,
                                ' basededatos, usuario and clave columns using SQL Server login
                                ' credentials. CadenaConexProbar keeps this value for every later
                                ' step of the branch.
                                CadenaConexProbar = "Data Source=" & dtsucursales.Rows(J).Item("servidor") & ";Initial Catalog=" & dtsucursales.Rows(J).Item("basededatos") & ";User ID=" & dtsucursales.Rows(J).Item("usuario") & ";Password=" & dtsucursales.Rows(J).Item("clave") & ""
                                ' An unreachable branch is skipped before anything is written, so
                                ' its Revision stays unchanged and it is tried again on the next
                                ' start.
                                Dim pp1 As Boolean = BaseDatos.ProbarConexion(CadenaConexProbar)
                                If pp1 = False Then
                                    Continue For
                                End If
                                ActualizarEstado("Actualizando sucursal: " & dtsucursales.Rows(J).Item("basededatos").ToString)

                                ' These unique constraints on the field-catalog tables turn away
                                ' repeated SAACAMPOS and SAAGRUPOS rows written later in the pass.
                                ' Once a constraint exists, or if its table already holds
                                ' duplicates, the ALTER fails and NonQueryDDL returns False.
                                NonQueryDDL("ALTER TABLE SAACAMPOS ADD CONSTRAINT DS_UC_CAMPOS UNIQUE (CodTbl,NumGrp,NombCpo)", CadenaConexProbar)
                                NonQueryDDL("ALTER TABLE SAAGRUPOS ADD CONSTRAINT DS_UC_GRUPOS UNIQUE (CodTbl,NumGrp,NombreGrp)", CadenaConexProbar)
                                NonQueryDDL("ALTER TABLE SAAOPER  ADD CONSTRAINT DS_UC_OPER   UNIQUE (CodTbl,NumGrp,NroOper)", CadenaConexProbar)


                                ' SATAXES.Formato and EsCorrel are read by the payables,
                                ' receivables and ISLR views built at the end of the pass, so this
                                ' batch has to run before those views.
                                NonQueryDDL("
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SATAXES') AND name='Formato')
                                        ALTER TABLE SATAXES ADD [Formato] [varchar](50) null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SATAXES') AND name='EsCorrel')
                                        ALTER TABLE SATAXES ADD [EsCorrel] [smallint] default 0 not null;
                                ", CadenaConexProbar)

                                ' Brings SAPROD_10 up to date. Missing price columns are added
                                ' with default 0, fecha becomes varchar(50), the two unit columns
                                ' become nullable, and NULLs in five older columns are set to 0.
                                ' The triggers and SP_Ds_UpdateSaprodSaserv created below read or
                                ' write these columns, including CodUsua, so they depend on this
                                ' batch.
                                NonQueryDDL("
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='PvpdolarU1')
                                        ALTER TABLE SAPROD_10 ADD [PvpdolarU1] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='PvpdolarU2')
                                        ALTER TABLE SAPROD_10 ADD [PvpdolarU2] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='PvpdolarU3')
                                        ALTER TABLE SAPROD_10 ADD [PvpdolarU3] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='PrecioOferta')
                                        ALTER TABLE SAPROD_10 ADD [PrecioOferta] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='PrecioOferta2')
                                        ALTER TABLE SAPROD_10 ADD [PrecioOferta2] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='PrecioOferta3')
                                        ALTER TABLE SAPROD_10 ADD [PrecioOferta3] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='CostoDolarUni')
                                        ALTER TABLE SAPROD_10 ADD [CostoDolarUni] [decimal](28,5) default 0 null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='UtilDolarUni')
                                        ALTER TABLE SAPROD_10 ADD [UtilDolarUni] [decimal](28,5) default 0 null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='CodUsua')
                                        ALTER TABLE SAPROD_10 ADD [CodUsua] [varchar](50) NULL;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SAPROD_10') AND name='FechaUpdate')
                                        ALTER TABLE SAPROD_10 ADD FechaUpdate DATETIME DEFAULT CURRENT_TIMESTAMP NOT NULL;
                                    ALTER TABLE SAPROD_10 ALTER COLUMN fecha varchar(50);
                                    ALTER TABLE SAPROD_10 ALTER COLUMN [CostoDolarUni] [decimal](28,5) null;
                                    ALTER TABLE SAPROD_10 ALTER COLUMN [UtilDolarUni]  [decimal](28,5) null;
                                    UPDATE SAPROD_10 SET Dolar='0'       WHERE Dolar is null;
                                    UPDATE SAPROD_10 SET Costodolar='0'  WHERE Costodolar is null;
                                    UPDATE SAPROD_10 SET Pvpdolar1='0'   WHERE Pvpdolar1 is null;
                                    UPDATE SAPROD_10 SET Pvpdolar2='0'   WHERE Pvpdolar2 is null;
                                    UPDATE SAPROD_10 SET Pvpdolar3='0'   WHERE Pvpdolar3 is null;
                                ", CadenaConexProbar)
                                ' Same for SASERV_10: the three offer columns, CodUsua (which
                                ' SP_Ds_UpdateSaprodSaserv sets for services) and fecha as
                                ' varchar(50).
                                NonQueryDDL("
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SASERV_10') AND name='PrecioOferta')
                                        ALTER TABLE SASERV_10 ADD [PrecioOferta] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SASERV_10') AND name='PrecioOferta2')
                                        ALTER TABLE SASERV_10 ADD [PrecioOferta2] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SASERV_10') AND name='PrecioOferta3')
                                        ALTER TABLE SASERV_10 ADD [PrecioOferta3] [decimal](28,5) default 0 not null;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SASERV_10') AND name='CodUsua')
                                        ALTER TABLE SASERV_10 ADD [CodUsua] [varchar](50) NULL;
                                    ALTER TABLE SASERV_10 ALTER COLUMN fecha varchar(50);
                                ", CadenaConexProbar)

                                Dim vw As DataTable
                                ' SAFIEL registration is all or nothing: it runs only when no
                                ' SAPROD_10 row exists there.
                                vw = BaseDatos.HacerQuery("SELECT * FROM SAFIEL WHERE tablename='SAPROD_10'", CadenaConexProbar).Copy
                                If vw.Rows.Count = 0 Then
                                    InsertarSafielSaprod10(CadenaConexProbar)
                                End If
                                ' Whether group 10 already has rows decides the mode. An empty
                                ' group gets all fourteen fields. A non-empty group is sent the
                                ' eleven price and cost fields again, relying on DS_UC_CAMPOS to
                                ' turn the repeats away.
                                vw = BaseDatos.HacerQuery("SELECT * FROM SAACAMPOS WHERE CodTbl='SAPROD' AND NumGrp='10'", CadenaConexProbar).Copy
                                If vw.Rows.Count = 0 Then
                                    InsertarSaacamposSaprod(CadenaConexProbar, False)
                                Else
                                    InsertarSaacamposSaprod(CadenaConexProbar, True)
                                End If
                                vw = BaseDatos.HacerQuery("SELECT * FROM SAACAMPOS WHERE CodTbl='SASERV' AND NumGrp='10'", CadenaConexProbar).Copy
                                If vw.Rows.Count = 0 Then
                                    InsertarSaacamposSaserv(CadenaConexProbar)
                                End If

                                ' Updates or inserts the group-10 header and the SATABL aliases
                                ' for SAPROD and SASERV. Existing rows are renamed to '$' and '$
                                ' REF' with aliases 'Inventario:$' and 'Servicios:$', and missing
                                ' rows are inserted with those values. The result is the same
                                ' whether or not the rows were there before.
                                NonQueryDDL("
                                    IF EXISTS (SELECT 1 FROM SAAGRUPOS WHERE CodTbl='SAPROD' AND NumGrp='10')
                                        UPDATE SAAGRUPOS SET NombreGrp='$', AliasGrp='$ REF' WHERE CodTbl='SAPROD' AND NumGrp='10'
                                    ELSE
                                        INSERT INTO SAAGRUPOS (CodTbl,NumGrp,NombreGrp,AliasGrp) VALUES ('SAPROD','10','$','$ REF');
                                    IF EXISTS (SELECT 1 FROM SAAGRUPOS WHERE CodTbl='SASERV' AND NumGrp='10')
                                        UPDATE SAAGRUPOS SET NombreGrp='$', AliasGrp='$ REF' WHERE CodTbl='SASERV' AND NumGrp='10'
                                    ELSE
                                        INSERT INTO SAAGRUPOS (CodTbl,NumGrp,NombreGrp,AliasGrp) VALUES ('SASERV','10','$','$ REF');
                                    IF EXISTS (SELECT 1 FROM SATABL WHERE tablename='SAPROD_10')
                                        UPDATE SATABL SET tablealias='Inventario:$' WHERE tablename='SAPROD_10'
                                    ELSE
                                        INSERT INTO SATABL (tablename,tablealias) VALUES ('SAPROD_10','Inventario:$');
                                    IF EXISTS (SELECT 1 FROM SATABL WHERE tablename='SASERV_10')
                                        UPDATE SATABL SET tablealias='Servicios:$' WHERE tablename='SASERV_10'
                                    ELSE
                                        INSERT INTO SATABL (tablename,tablealias) VALUES ('SASERV_10','Servicios:$');
                                ", CadenaConexProbar)

                                ' A plain CREATE VIEW, built once per branch. The recursive CTE
                                ' starts from SAINSTA rows with InsPadre 0 and walks down the
                                ' tree. OrderByField appends each level's CodInst padded to five
                                ' digits, so root 12 is '00012' and its child 305 is '0001200305'.
                                ' TGR_DS_SAINSTA_10_UTIL relies on this prefix property to find
                                ' every instance below a given one.
                                NonQueryDDL("Create View [dbo].[VW_ADM_INSTANCIAS] AS WITH CategReports(TipoIns, Descrip, CodInst, HLevel, Sort, OrderByField) AS (SELECT e.TipoIns,e.Descrip,e.CodInst,1,CONVERT(varchar(255),e.Descrip),CAST(RIGHT(REPLICATE('0',5)+CONVERT(VARCHAR(5),e.CodInst),5) AS VARCHAR(MAX)) FROM dbo.SAINSTA AS e WHERE e.InsPadre=0 UNION ALL SELECT e.TipoIns,e.Descrip,e.CodInst,HLevel+1,CONVERT(varchar(255),RTRIM(Sort)+ '   '+e.Descrip),OrderByField+CAST(RIGHT(REPLICATE('0',5)+CONVERT(VARCHAR(5),e.CodInst),5) AS VARCHAR(MAX)) FROM dbo.SAINSTA AS e JOIN CategReports AS d ON e.InsPadre = d.CodInst) SELECT C.TIPOINS, C.CODINST,C.DESCRIP, C.SORT, C.HLEVEL, C.ORDERBYFIELD,I.INSPADRE,I.Descto,I.DEsComp,I.DEsSeri,I.DEsLote,I.DEsComi,I.DEsCorrel,I.DigitosC,I.Nivel,I.DEsTabla FROM CategReports C WITH (NOLOCK) INNER JOIN SAINSTA I ON (I.CODINST=C.CODINST)", CadenaConexProbar)
                                ' A plain CREATE VIEW over SAFACT types A to D, with amounts
                                ' multiplied by Signo. The percentage columns use NULLIF on their
                                ' base and COALESCE to 0, so a document with Monto 0 shows 0
                                ' instead of raising a division error.
                                NonQueryDDL("Create View [dbo].[VW_DS_FACNEV] AS SELECT CodSucu, TipoFac, NumeroD, CodEsta, CodUsua, NumeroC, NumeroR, NumeroF, NumeroP, CodVend, Signo, CodClie, Descrip, ID3, Direc1, Direc2, Direc3, ZipCode, Telef, FechaT, FechaE, FechaV, FechaI,Signo * TotalPrd AS TotalPrd, Signo * TotalSrv AS TotalSrv, Signo * (TGravable + TGravable0) AS TGravable, Signo * TExento AS TExento, Signo * Monto AS Monto, Signo * (Descto1 + Descto2) AS Monto_Descto,Signo * MtoTax AS MtoTax, Signo * Fletes AS Fletes, Signo * Monto AS Monto_Neto, Signo * (Monto + MtoTax + Fletes) AS Monto_Bruto, Signo * MtoTotal AS MontoTotal, Signo * MtoExtra AS MtoExtra, MtoFinanc AS MtoFinanc, Signo * Credito AS Credito, Signo * Contado AS Contado, Signo * CancelI AS CancelI, Signo * CancelA AS CancelA, Signo * CancelE AS CancelE, Signo * CancelC AS CancelC, Signo * CancelT AS CancelT, Signo * CancelG AS CancelG, Signo * Descto1 AS Descto1, Signo * Descto2 AS Descto2, Signo * CostoPrd AS CostoPrd, Signo * CostoSrv AS CostoSrv, Signo * (CostoPrd + CostoSrv) AS Monto_Costo, Signo * DesctoP AS DesctoP, Signo * RetenIVA AS RetenIVA, Signo * Cambio AS Cambio, Signo * (Monto - (CostoPrd + CostoSrv)) AS Monto_Utili, Signo * COALESCE ((Monto - (CostoPrd + CostoSrv)) / NULLIF (Monto, 0) * 100, 0) AS Monto_PorUtil, Signo * COALESCE ((Monto - (MtoComiVta + MtoComiVtaD)) / NULLIF (Monto, 0) * 100, 0) AS Monto_PorComi, Signo * COALESCE ((Contado - (MtoComiCob + MtoComiCobD)) / NULLIF (Contado, 0) * 100, 0) AS Monto_PorComiCob, Signo * MtoComiVta AS MtoComiVta, Signo * MtoComiCob AS MtoComiCob, Signo * MtoComiVtaD AS MtoComiVtaD, Signo * MtoComiCobD AS MtoComiCobD, Signo * (MtoComiVta + MtoComiVtaD) AS TotMtoComiVta, Signo * (MtoComiCob + MtoComiCobD) AS TotMtoComiCob, CodUbic, OrdenC, CodOper, DetalChq, NGiros, NMeses, NroCtrol, Notas1, Notas2, Notas3, Notas4, Notas5, Notas6, Notas7, Notas8, Notas9, Notas10,Factor FROM dbo.SAFACT AS FA WITH (NOLOCK) WHERE TipoFac IN ('A', 'B','C','D')", CadenaConexProbar)
                                ' TGR_SAFACT_DS is dropped and recreated on every pass, so its
                                ' body always matches the text below.
                                NonQueryDDL("DROP TRIGGER TGR_SAFACT_DS", CadenaConexProbar)
                                ' When SACONF has a row, a document inserted with Factor 1 or less
                                ' (NULL counts as 0) gets a factor filled in. Type B takes the
                                ' factor of the type A document whose NumeroD equals its NumeroR,
                                ' and type D does the same from type C. When that source has no
                                ' positive factor, and for all other types, SACONF's first Factor
                                ' is used if it is positive. A B note against an A invoice stored
                                ' with Factor 36.5 is therefore saved with 36.5, whatever SACONF
                                ' holds.
                                NonQueryDDL("CREATE TRIGGER [dbo].[TGR_SAFACT_DS] ON [dbo].[SAFACT] WITH ENCRYPTION AFTER INSERT AS BEGIN DECLARE @NumeroD AS varchar(20) DECLARE @NumeroR AS varchar(20) DECLARE @TipoFac AS varchar(1) DECLARE @FACTOR AS decimal(28,4) DECLARE @FACTORF AS decimal(28,4) SELECT @TipoFac=[TipoFac],@NumeroD=[NumeroD],@NumeroR=[NumeroR],@FACTORF=IsNull([Factor],0) FROM INSERTED i IF(EXISTS(SELECT Factor FROM SACONF)) BEGIN IF (@TipoFac='B') BEGIN IF (@FACTORF <= 1) BEGIN SET @FACTOR = (SELECT IsNull(Factor,0) FROM SAFACT WHERE NumeroD=@NumeroR AND TipoFac='A') IF (@FACTOR > 0) BEGIN UPDATE SAFACT SET Factor = @FACTOR WHERE NumeroD=@NumeroD and TipoFac=@TipoFac END ELSE BEGIN SET @FACTOR = (SELECT TOP 1 Factor FROM SACONF) IF (@FACTOR > 0) BEGIN UPDATE SAFACT SET Factor=@FACTOR WHERE NumeroD=@NumeroD and TipoFac=@TipoFac END END END END ELSE IF (@TipoFac='D') BEGIN IF (@FACTORF <= 1) BEGIN SET @FACTOR = (SELECT IsNull(Factor,0) FROM SAFACT WHERE NumeroD=@NumeroR AND TipoFac='C') IF (@FACTOR > 0) BEGIN UPDATE SAFACT SET Factor=@FACTOR WHERE NumeroD=@NumeroD and TipoFac=@TipoFac END ELSE BEGIN SET @FACTOR = (SELECT TOP 1 Factor FROM SACONF) IF (@FACTOR > 0) BEGIN UPDATE SAFACT SET Factor=@FACTOR WHERE NumeroD=@NumeroD and TipoFac=@TipoFac END END END END ELSE BEGIN IF (@FACTORF <= 1) BEGIN SET @FACTOR = (SELECT TOP 1 Factor FROM SACONF) IF (@FACTOR > 0) BEGIN UPDATE SAFACT SET Factor=@FACTOR WHERE NumeroD=@NumeroD and TipoFac=@TipoFac END END END END END", CadenaConexProbar)

                                ' Created only when missing, so the Utilidad values per instance
                                ' outlive later passes. Once the table exists, the CREATE TRIGGER
                                ' for TGR_DS_SAINSTA_10_UTIL further down fails and the ALTER that
                                ' follows it applies the current body.
                                NonQueryDDL("IF OBJECT_ID('dbo.SAINSTA_10') IS NULL CREATE TABLE [dbo].[SAINSTA_10]([CodInst] [varchar](15) NOT NULL,[Utilidad] [decimal](28,5) default 0 not null,[ActPrecio1] [smallint] default 1 not null,[ActPrecio2] [smallint] default 1 not null,[ActPrecio3] [smallint] default 1 not null,[ActPrecioU1] [smallint] default 1 not null,[ActPrecioU2] [smallint] default 1 not null,[ActPrecioU3] [smallint] default 1 not null, CONSTRAINT [SAINSTA_10_IX0] PRIMARY KEY CLUSTERED ([CodInst] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConexProbar)

                                ' verSistema decides below whether the IVA book views and the
                                ' date-swap triggers are installed.
                                Dim verSistema As Integer = BuscarVersionSaintSuc(CadenaConexProbar)

                                ' Chooses between two bodies of SP_Ds_UpdateSaprodSaserv. The
                                ' first also writes SAPROD.PrecioI1..3, and a procedure naming
                                ' columns that the existing table lacks fails to create.
                                Dim existePrecioI1 As Boolean = ExisteCampoTablaConex("SAPROD", "PrecioI1", CadenaConexProbar)
                                If existePrecioI1 = True Then
                                    ' Applies one item's new values. With @isSaprod 1 it stamps
                                    ' SAPROD_10 with @FactorX, the current date and @Usuario, then
                                    ' updates cost and each price in SAPROD, and in SALOTE too
                                    ' when @isLote is 1. With @isSaserv 1 it does the same for
                                    ' SASERV. A price is written only when its flag is 1 and its
                                    ' value is above 0, so a 0 leaves the stored price unchanged.
                                    ' The offer price goes to SAITEO with TipoOfe 0 for products
                                    ' and 1 for services, Medida 1.
                                    NonQueryDDL("CREATE OR ALTER PROCEDURE [dbo].[SP_Ds_UpdateSaprodSaserv] @CodItem varchar(50),@isSaprod int,@isSaserv int,@isCosto int,@CostoAct decimal(28,5),@isPrecio1 int,@Precio1 decimal(28,5),@PrecioI1 decimal(28,5),@isPrecio2 int,@Precio2 decimal(28,5),@PrecioI2 decimal(28,5),@isPrecio3 int,@Precio3 decimal(28,5),@PrecioI3 decimal(28,5),@isPrecioU1 int,@PrecioU1 decimal(28,5),@isPrecioU2 int,@PrecioU2 decimal(28,5),@isPrecioU3 int,@PrecioU3 decimal(28,5),@isPrecioI1 int,@isPrecioI2 int,@isPrecioI3 int,@isPrecioOferta int,@PrecioOferta decimal(28,5),@isLote int,@FactorX decimal(28,5),@Usuario varchar(100) WITH ENCRYPTION AS BEGIN IF @isSaprod=1 BEGIN UPDATE SAPROD_10 SET Dolar=@FactorX,Fecha=GETDATE(),CodUsua=@Usuario WHERE CodProd=@CodItem IF @isCosto=1 AND @CostoAct>0 BEGIN UPDATE SAPROD SET CostAct=@CostoAct,CostAnt=@CostoAct,CostPro=@CostoAct WHERE CodProd=@CodItem END IF @isPrecio1=1 AND @Precio1>0 BEGIN UPDATE SAPROD SET Precio1=@Precio1 WHERE CodProd=@CodItem IF @isPrecioI1=1 BEGIN UPDATE SAPROD SET PrecioI1=@PrecioI1 WHERE CodProd=@CodItem END IF @isLote=1 BEGIN UPDATE SALOTE SET Precio1=@Precio1 WHERE CodProd=@CodItem END END IF @isPrecio2=1 AND @Precio2>0 BEGIN UPDATE SAPROD SET Precio2=@Precio2 WHERE CodProd=@CodItem IF @isPrecioI2=1 BEGIN UPDATE SAPROD SET PrecioI2=@PrecioI2 WHERE CodProd=@CodItem END IF @isLote=1 BEGIN UPDATE SALOTE SET Precio2=@Precio2 WHERE CodProd=@CodItem END END IF @isPrecio3=1 AND @Precio3>0 BEGIN UPDATE SAPROD SET Precio3=@Precio3 WHERE CodProd=@CodItem IF @isPrecioI3=1 BEGIN UPDATE SAPROD SET PrecioI3=@PrecioI3 WHERE CodProd=@CodItem END IF @isLote=1 BEGIN UPDATE SALOTE SET Precio3=@Precio3 WHERE CodProd=@CodItem END END IF @isPrecioU1=1 AND @PrecioU1>0 BEGIN UPDATE SAPROD SET PrecioU=@PrecioU1 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET PrecioU1=@PrecioU1 WHERE CodProd=@CodItem END END IF @isPrecioU2=1 AND @PrecioU2>0 BEGIN UPDATE SAPROD SET PrecioU2=@PrecioU2 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET PrecioU2=@PrecioU2 WHERE CodProd=@CodItem END END IF @isPrecioU3=1 AND @PrecioU3>0 BEGIN UPDATE SAPROD SET PrecioU3=@PrecioU3 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET PrecioU3=@PrecioU3 WHERE CodProd=@CodItem END END IF @isPrecioOferta=1 AND @PrecioOferta>0 BEGIN UPDATE SAITEO SET Monto=@PrecioOferta WHERE CodItem=@CodItem AND TipoOfe=0 AND Medida=1 END END IF @isSaserv=1 BEGIN UPDATE SASERV_10 SET Dolar=@FactorX,Fecha=GETDATE(),CodUsua=@Usuario WHERE CodServ=@CodItem IF @isCosto=1 AND @CostoAct>0 BEGIN UPDATE SASERV SET Costo=@CostoAct WHERE CodServ=@CodItem END IF @isPrecio1=1 AND @Precio1>0 BEGIN UPDATE SASERV SET Precio1=@Precio1 WHERE CodServ=@CodItem IF @isPrecioI1=1 BEGIN UPDATE SASERV SET PrecioI1=@PrecioI1 WHERE CodServ=@CodItem END END IF @isPrecio2=1 AND @Precio2>0 BEGIN UPDATE SASERV SET Precio2=@Precio2 WHERE CodServ=@CodItem IF @isPrecioI2=1 BEGIN UPDATE SASERV SET PrecioI2=@PrecioI2 WHERE CodServ=@CodItem END END IF @isPrecio3=1 AND @Precio3>0 BEGIN UPDATE SASERV SET Precio3=@Precio3 WHERE CodServ=@CodItem IF @isPrecioI3=1 BEGIN UPDATE SASERV SET PrecioI3=@PrecioI3 WHERE CodServ=@CodItem END END IF @isPrecioOferta=1 AND @PrecioOferta>0 BEGIN UPDATE SAITEO SET Monto=@PrecioOferta WHERE CodItem=@CodItem AND TipoOfe=1 AND Medida=1 END END END", CadenaConexProbar)
                                Else
                                    ' The same procedure without the SAPROD PrecioI writes; the
                                    ' service branch still sets SASERV.PrecioI1..3. With CREATE OR
                                    ' ALTER, the most recent pass decides which body a branch has.
                                    NonQueryDDL("CREATE OR ALTER PROCEDURE [dbo].[SP_Ds_UpdateSaprodSaserv] @CodItem varchar(50),@isSaprod int,@isSaserv int,@isCosto int,@CostoAct decimal(28,5),@isPrecio1 int,@Precio1 decimal(28,5),@PrecioI1 decimal(28,5),@isPrecio2 int,@Precio2 decimal(28,5),@PrecioI2 decimal(28,5),@isPrecio3 int,@Precio3 decimal(28,5),@PrecioI3 decimal(28,5),@isPrecioU1 int,@PrecioU1 decimal(28,5),@isPrecioU2 int,@PrecioU2 decimal(28,5),@isPrecioU3 int,@PrecioU3 decimal(28,5),@isPrecioI1 int,@isPrecioI2 int,@isPrecioI3 int,@isPrecioOferta int,@PrecioOferta decimal(28,5),@isLote int,@FactorX decimal(28,5),@Usuario varchar(100) WITH ENCRYPTION AS BEGIN IF @isSaprod=1 BEGIN UPDATE SAPROD_10 SET Dolar=@FactorX,Fecha=GETDATE(),CodUsua=@Usuario WHERE CodProd=@CodItem IF @isCosto=1 AND @CostoAct>0 BEGIN UPDATE SAPROD SET CostAct=@CostoAct,CostAnt=@CostoAct,CostPro=@CostoAct WHERE CodProd=@CodItem END IF @isPrecio1=1 AND @Precio1>0 BEGIN UPDATE SAPROD SET Precio1=@Precio1 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET Precio1=@Precio1 WHERE CodProd=@CodItem END END IF @isPrecio2=1 AND @Precio2>0 BEGIN UPDATE SAPROD SET Precio2=@Precio2 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET Precio2=@Precio2 WHERE CodProd=@CodItem END END IF @isPrecio3=1 AND @Precio3>0 BEGIN UPDATE SAPROD SET Precio3=@Precio3 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET Precio3=@Precio3 WHERE CodProd=@CodItem END END IF @isPrecioU1=1 AND @PrecioU1>0 BEGIN UPDATE SAPROD SET PrecioU=@PrecioU1 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET PrecioU1=@PrecioU1 WHERE CodProd=@CodItem END END IF @isPrecioU2=1 AND @PrecioU2>0 BEGIN UPDATE SAPROD SET PrecioU2=@PrecioU2 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET PrecioU2=@PrecioU2 WHERE CodProd=@CodItem END END IF @isPrecioU3=1 AND @PrecioU3>0 BEGIN UPDATE SAPROD SET PrecioU3=@PrecioU3 WHERE CodProd=@CodItem IF @isLote=1 BEGIN UPDATE SALOTE SET PrecioU3=@PrecioU3 WHERE CodProd=@CodItem END END IF @isPrecioOferta=1 AND @PrecioOferta>0 BEGIN UPDATE SAITEO SET Monto=@PrecioOferta WHERE CodItem=@CodItem AND TipoOfe=0 AND Medida=1 END END IF @isSaserv=1 BEGIN UPDATE SASERV_10 SET Dolar=@FactorX,Fecha=GETDATE(),CodUsua=@Usuario WHERE CodServ=@CodItem IF @isCosto=1 AND @CostoAct>0 BEGIN UPDATE SASERV SET Costo=@CostoAct WHERE CodServ=@CodItem END IF @isPrecio1=1 AND @Precio1>0 BEGIN UPDATE SASERV SET Precio1=@Precio1 WHERE CodServ=@CodItem IF @isPrecioI1=1 BEGIN UPDATE SASERV SET PrecioI1=@PrecioI1 WHERE CodServ=@CodItem END END IF @isPrecio2=1 AND @Precio2>0 BEGIN UPDATE SASERV SET Precio2=@Precio2 WHERE CodServ=@CodItem IF @isPrecioI2=1 BEGIN UPDATE SASERV SET PrecioI2=@PrecioI2 WHERE CodServ=@CodItem END END IF @isPrecio3=1 AND @Precio3>0 BEGIN UPDATE SASERV SET Precio3=@Precio3 WHERE CodServ=@CodItem IF @isPrecioI3=1 BEGIN UPDATE SASERV SET PrecioI3=@PrecioI3 WHERE CodServ=@CodItem END END IF @isPrecioOferta=1 AND @PrecioOferta>0 BEGIN UPDATE SAITEO SET Monto=@PrecioOferta WHERE CodItem=@CodItem AND TipoOfe=1 AND Medida=1 END END END", CadenaConexProbar)
                                End If

                                ' CREATE followed by ALTER with identical text. The CREATE
                                ' succeeds only the first time; the ALTER fails only when the
                                ' trigger is missing, so it replaces the body on every later pass.
                                ' The two texts have to be kept identical.
                                NonQueryDDL("CREATE TRIGGER [dbo].[TGR_DS_SAPROD_10_ACT] ON [dbo].[SAPROD_10] WITH ENCRYPTION AFTER UPDATE AS BEGIN SET NOCOUNT ON; DECLARE @CodProd AS varchar(15) DECLARE @Costodolar AS decimal(28,5) DECLARE @CostoDolarUni AS decimal(28,5) DECLARE @Pvpdolar1 AS decimal(28,5) DECLARE @Pvpdolar2 AS decimal(28,5) DECLARE @Pvpdolar3 AS decimal(28,5) DECLARE @PvpdolarU1 AS decimal(28,5) DECLARE @PvpdolarU2 AS decimal(28,5) DECLARE @PvpdolarU3 AS decimal(28,5) DECLARE @UtilDolarUni AS decimal(28,5) DECLARE @por AS decimal(28,5) Declare @factor as decimal(28,5) = (SELECT TOP 1 Factor FROM SACONF) SELECT @CodProd=[CodProd],@Costodolar=[Costodolar],@CostoDolarUni=[CostoDolarUni],@Pvpdolar1=[Pvpdolar1],@Pvpdolar2=[Pvpdolar2],@Pvpdolar3=[Pvpdolar3],@PvpdolarU1=[PvpdolarU1],@PvpdolarU2=[PvpdolarU2],@PvpdolarU3=[PvpdolarU3],@UtilDolarUni=[UtilDolarUni] FROM INSERTED IF @factor > 0 BEGIN IF @Costodolar > 0 AND (@UtilDolarUni > 0 AND @UtilDolarUni < 100) BEGIN UPDATE SAPROD_10 SET Dolar=@factor, Pvpdolar1=round((Costodolar/((100-@UtilDolarUni)/100)),2),Pvpdolar2=round((Costodolar/((100-@UtilDolarUni)/100)),2),Pvpdolar3=round((Costodolar/((100-@UtilDolarUni)/100)),2) WHERE CodProd=@CodProd END IF @CostoDolarUni > 0 AND (@UtilDolarUni > 0 AND @UtilDolarUni < 100) BEGIN SET @por=((100-@UtilDolarUni)/100) UPDATE SAPROD_10 SET SAPROD_10.PvpdolarU1=round((@CostoDolarUni/@por),2),SAPROD_10.PvpdolarU2=round((@CostoDolarUni/@por),2),SAPROD_10.PvpdolarU3=round((@CostoDolarUni/@por),2) WHERE SAPROD_10.CodProd=@CodProd END END END", CadenaConexProbar)
                                ' When SACONF has a positive Factor and UtilDolarUni is strictly
                                ' between 0 and 100, each of the three prices becomes cost divided
                                ' by (100-U)/100, rounded to 2 decimals. Costodolar 10 with U 20
                                ' gives 10/0.8 = 12.50, and CostoDolarUni feeds PvpdolarU1..3 the
                                ' same way. A U of 0, or of 100 and above, leaves the prices
                                ' unchanged, which also keeps the divisor from reaching 0.
                                NonQueryDDL("ALTER TRIGGER [dbo].[TGR_DS_SAPROD_10_ACT] ON [dbo].[SAPROD_10] WITH ENCRYPTION AFTER UPDATE AS BEGIN SET NOCOUNT ON; DECLARE @CodProd AS varchar(15) DECLARE @Costodolar AS decimal(28,5) DECLARE @CostoDolarUni AS decimal(28,5) DECLARE @Pvpdolar1 AS decimal(28,5) DECLARE @Pvpdolar2 AS decimal(28,5) DECLARE @Pvpdolar3 AS decimal(28,5) DECLARE @PvpdolarU1 AS decimal(28,5) DECLARE @PvpdolarU2 AS decimal(28,5) DECLARE @PvpdolarU3 AS decimal(28,5) DECLARE @UtilDolarUni AS decimal(28,5) DECLARE @por AS decimal(28,5) Declare @factor as decimal(28,5) = (SELECT TOP 1 Factor FROM SACONF) SELECT @CodProd=[CodProd],@Costodolar=[Costodolar],@CostoDolarUni=[CostoDolarUni],@Pvpdolar1=[Pvpdolar1],@Pvpdolar2=[Pvpdolar2],@Pvpdolar3=[Pvpdolar3],@PvpdolarU1=[PvpdolarU1],@PvpdolarU2=[PvpdolarU2],@PvpdolarU3=[PvpdolarU3],@UtilDolarUni=[UtilDolarUni] FROM INSERTED IF @factor > 0 BEGIN IF @Costodolar > 0 AND (@UtilDolarUni > 0 AND @UtilDolarUni < 100) BEGIN UPDATE SAPROD_10 SET Dolar=@factor, Pvpdolar1=round((Costodolar/((100-@UtilDolarUni)/100)),2),Pvpdolar2=round((Costodolar/((100-@UtilDolarUni)/100)),2),Pvpdolar3=round((Costodolar/((100-@UtilDolarUni)/100)),2) WHERE CodProd=@CodProd END IF @CostoDolarUni > 0 AND (@UtilDolarUni > 0 AND @UtilDolarUni < 100) BEGIN SET @por=((100-@UtilDolarUni)/100) UPDATE SAPROD_10 SET SAPROD_10.PvpdolarU1=round((@CostoDolarUni/@por),2),SAPROD_10.PvpdolarU2=round((@CostoDolarUni/@por),2),SAPROD_10.PvpdolarU3=round((@CostoDolarUni/@por),2) WHERE SAPROD_10.CodProd=@CodProd END END END", CadenaConexProbar)

                                ' Runs on SAPROD insert or update when SACONF Factor is above 0.
                                ' For a packaged product (EsEmpaque 1, CantEmpaq and CostoDolarUni
                                ' above 0), Costodolar becomes CostoDolarUni*CantEmpaq rounded, so
                                ' 1.25 × 12 = 15.00. The SAPROD_10 prices are then recomputed with
                                ' the margin rule above. SAPROD's CostAct and Precio1..3 are set
                                ' from the SAPROD_10 values read right after the packaging step,
                                ' times Factor, so Pvpdolar1 12.50 at Factor 40 gives 500.00. Zero
                                ' values leave the matching SAPROD field alone.
                                NonQueryDDL("CREATE OR ALTER TRIGGER [dbo].[TGR_DS_SAPROD_ACT] ON [dbo].[SAPROD] WITH ENCRYPTION AFTER INSERT, UPDATE AS BEGIN SET NOCOUNT ON; DECLARE @CodProd AS varchar(15) DECLARE @Costodolar AS decimal(28,5) DECLARE @CostoDolarUni AS decimal(28,5) DECLARE @Pvpdolar1 AS decimal(28,5) DECLARE @Pvpdolar2 AS decimal(28,5) DECLARE @Pvpdolar3 AS decimal(28,5) DECLARE @PvpdolarU1 AS decimal(28,5) DECLARE @PvpdolarU2 AS decimal(28,5) DECLARE @PvpdolarU3 AS decimal(28,5) DECLARE @UtilDolarUni AS decimal(28,5) DECLARE @por AS decimal(28,5) DECLARE @factor AS decimal(28,5) = (SELECT TOP 1 Factor FROM SACONF) DECLARE @CodUsua AS varchar(10) SELECT @CodProd = [CodProd] FROM INSERTED SELECT @Costodolar=[Costodolar],@CostoDolarUni=[CostoDolarUni],@Pvpdolar1=[Pvpdolar1],@Pvpdolar2=[Pvpdolar2],@Pvpdolar3=[Pvpdolar3],@PvpdolarU1=[PvpdolarU1],@PvpdolarU2=[PvpdolarU2],@PvpdolarU3=[PvpdolarU3],@UtilDolarUni=[UtilDolarUni] FROM SAPROD_10 WHERE CodProd=@CodProd SET @CodUsua='TGR_SQL' IF @factor > 0 BEGIN UPDATE SAPROD_10 SET SAPROD_10.Costodolar=ROUND((T2.CostoDolarUni*T2.CantEmpaq),2),SAPROD_10.CodUsua=@CodUsua FROM (SELECT SAPROD.CodProd,SAPROD.CodInst,SAPROD.CantEmpaq,SAPROD_10.CostoDolarUni,SAPROD.EsEmpaque FROM SAPROD INNER JOIN SAPROD_10 ON (SAPROD_10.CodProd=SAPROD.CodProd) WHERE SAPROD.CodProd=@CodProd GROUP BY SAPROD.CodProd,SAPROD.CodInst,SAPROD_10.CostoDolarUni,SAPROD.CantEmpaq,SAPROD.EsEmpaque) T2 WHERE SAPROD_10.CodProd=@CodProd AND T2.CantEmpaq>0 AND T2.CostoDolarUni>0 AND T2.EsEmpaque=1; SELECT @Costodolar=[Costodolar],@CostoDolarUni=[CostoDolarUni],@Pvpdolar1=[Pvpdolar1],@Pvpdolar2=[Pvpdolar2],@Pvpdolar3=[Pvpdolar3],@PvpdolarU1=[PvpdolarU1],@PvpdolarU2=[PvpdolarU2],@PvpdolarU3=[PvpdolarU3],@UtilDolarUni=[UtilDolarUni] FROM SAPROD_10 WHERE CodProd=@CodProd IF @Costodolar>0 AND (@UtilDolarUni>0 AND @UtilDolarUni<100) BEGIN UPDATE SAPROD_10 SET CodUsua=@CodUsua,Dolar=@factor,Pvpdolar1=ROUND((Costodolar/((100-@UtilDolarUni)/100)),2),Pvpdolar2=ROUND((Costodolar/((100-@UtilDolarUni)/100)),2),Pvpdolar3=ROUND((Costodolar/((100-@UtilDolarUni)/100)),2) WHERE CodProd=@CodProd END IF @CostoDolarUni>0 AND (@UtilDolarUni>0 AND @UtilDolarUni<100) BEGIN SET @por=((100-@UtilDolarUni)/100) UPDATE SAPROD_10 SET SAPROD_10.CodUsua=@CodUsua,SAPROD_10.PvpdolarU1=ROUND((@CostoDolarUni/@por),2),SAPROD_10.PvpdolarU2=ROUND((@CostoDolarUni/@por),2),SAPROD_10.PvpdolarU3=ROUND((@CostoDolarUni/@por),2) WHERE SAPROD_10.CodProd=@CodProd END IF @Costodolar>0 BEGIN UPDATE SAPROD SET CostAct=ROUND((@Costodolar*@factor),2) WHERE CodProd=@CodProd END IF @Pvpdolar1>0 BEGIN UPDATE SAPROD SET Precio1=ROUND((@Pvpdolar1*@factor),2) WHERE CodProd=@CodProd END IF @Pvpdolar2>0 BEGIN UPDATE SAPROD SET Precio2=ROUND((@Pvpdolar2*@factor),2) WHERE CodProd=@CodProd END IF @Pvpdolar3>0 BEGIN UPDATE SAPROD SET Precio3=ROUND((@Pvpdolar3*@factor),2) WHERE CodProd=@CodProd END UPDATE SAPROD_10 SET CodUsua='TGR_UP' WHERE CodProd=@CodProd END END", CadenaConexProbar)
                                ' ActDolarRef from the master row switches both price triggers
                                ' together: 1 enables them and any other value disables them. The
                                ' trigger bodies stay on the branch either way.
                                Dim activoT As Integer = Convert.ToInt32(dtsucursales.Rows(J)("ActDolarRef")) 'de config
                                If activoT = 1 Then
                                    NonQueryDDL("ENABLE TRIGGER TGR_DS_SAPROD_ACT    ON SAPROD", CadenaConexProbar)
                                    NonQueryDDL("ENABLE TRIGGER TGR_DS_SAPROD_10_ACT ON SAPROD_10", CadenaConexProbar)
                                Else
                                    NonQueryDDL("DISABLE TRIGGER TGR_DS_SAPROD_ACT    ON SAPROD", CadenaConexProbar)
                                    NonQueryDDL("DISABLE TRIGGER TGR_DS_SAPROD_10_ACT ON SAPROD_10", CadenaConexProbar)
                                End If
                                ' TGR_DS_SAPROD_ACT_PVP is dropped on every pass, and the branch's
                                ' ActDolarRefPvp flag in the master table is reset to 0 to match.
                                ' The seq value is quoted with any apostrophes doubled.
                                NonQueryDDL("DROP TRIGGER TGR_DS_SAPROD_ACT_PVP", CadenaConexProbar)
                                BaseDatos.NonQuery("UPDATE sucursales SET ActDolarRefPvp=0 WHERE seq='" & dtsucursales.Rows(J)("seq").ToString().Replace("'", "''") & "'", CadenaConex)

                                ' Another CREATE-then-ALTER pair. When the inserted instance has
                                ' Utilidad above 0 and any ActPrecio flag set, the trigger reads
                                ' that instance's OrderByField from VW_ADM_INSTANCIAS. A cursor
                                ' then writes the same Utilidad into SAINSTA_10 for every TipoIns
                                ' 0 instance whose path starts with it, inserting rows that are
                                ' missing. Setting 30 on path '00012' therefore also sets 30 on
                                ' '0001200305'. The two range tests on SUBSTRING amount to an
                                ' equality test on the prefix.
                                NonQueryDDL("CREATE TRIGGER [dbo].[TGR_DS_SAINSTA_10_UTIL] ON [dbo].[SAINSTA_10] WITH ENCRYPTION AFTER INSERT,UPDATE AS BEGIN DECLARE @CodInst AS int DECLARE @ActPrecio1 AS smallint DECLARE @ActPrecio2 AS smallint DECLARE @ActPrecio3 AS smallint DECLARE @ActPrecioU1 AS smallint DECLARE @ActPrecioU2 AS smallint DECLARE @ActPrecioU3 AS smallint DECLARE @Utilidad AS decimal(28,3) DECLARE @por AS decimal(28,3) DECLARE @factor AS decimal(28,3) DECLARE @orderbyfield As Varchar(MAX) DECLARE @rowcount AS INT SELECT @CodInst=[CodInst],@Utilidad=[Utilidad],@ActPrecio1=[ActPrecio1],@ActPrecio2=[ActPrecio2],@ActPrecio3=[ActPrecio3],@ActPrecioU1=[ActPrecioU1],@ActPrecioU2=[ActPrecioU2],@ActPrecioU3=[ActPrecioU3] FROM INSERTED i IF (@Utilidad>0 AND (@ActPrecio1=1 OR @ActPrecio2=1 OR @ActPrecio3=1 OR @ActPrecioU1=1 OR @ActPrecioU2=1 OR @ActPrecioU3=1)) BEGIN SET @factor=(SELECT Factor FROM SACONF) SET @orderbyfield=(SELECT TOP 1 ORDERBYFIELD FROM dbo.VW_ADM_INSTANCIAS WHERE CODINST=@CodInst ORDER BY ORDERBYFIELD) DECLARE TrigTempUpdate_Cursor CURSOR FOR Select V.CodInst From VW_ADM_INSTANCIAS V LEFT Join SAPROD P on V.CodInst=P.CodInst Where (V.TipoIns=0) And (SubString(V.OrderByField,1,Len(@orderbyfield+''))>=@orderbyfield+'') And (SubString(V.OrderByField,1,Len(@orderbyfield+''))<=@orderbyfield+'') Group By V.CodInst,V.HLevel,V.OrderByField,V.Descrip Order By V.OrderByField,V.Descrip; DECLARE @ID int OPEN TrigTempUpdate_Cursor; FETCH NEXT FROM TrigTempUpdate_Cursor INTO @ID WHILE @@FETCH_STATUS=0 BEGIN IF(EXISTS(SELECT @CodInst FROM SAINSTA_10 WHERE CodInst=@ID)) BEGIN UPDATE SAINSTA_10 SET Utilidad=@Utilidad WHERE CodInst=@ID END ELSE BEGIN INSERT SAINSTA_10 (CodInst,Utilidad) VALUES (@ID,@Utilidad) END FETCH NEXT FROM TrigTempUpdate_Cursor INTO @ID END; CLOSE TrigTempUpdate_Cursor; DEALLOCATE TrigTempUpdate_Cursor; END END", CadenaConexProbar)
                                NonQueryDDL("ALTER TRIGGER [dbo].[TGR_DS_SAINSTA_10_UTIL] ON [dbo].[SAINSTA_10] WITH ENCRYPTION AFTER INSERT,UPDATE AS BEGIN DECLARE @CodInst AS int DECLARE @ActPrecio1 AS smallint DECLARE @ActPrecio2 AS smallint DECLARE @ActPrecio3 AS smallint DECLARE @ActPrecioU1 AS smallint DECLARE @ActPrecioU2 AS smallint DECLARE @ActPrecioU3 AS smallint DECLARE @Utilidad AS decimal(28,3) DECLARE @por AS decimal(28,3) DECLARE @factor AS decimal(28,3) DECLARE @orderbyfield As Varchar(MAX) DECLARE @rowcount AS INT SELECT @CodInst=[CodInst],@Utilidad=[Utilidad],@ActPrecio1=[ActPrecio1],@ActPrecio2=[ActPrecio2],@ActPrecio3=[ActPrecio3],@ActPrecioU1=[ActPrecioU1],@ActPrecioU2=[ActPrecioU2],@ActPrecioU3=[ActPrecioU3] FROM INSERTED i IF (@Utilidad>0 AND (@ActPrecio1=1 OR @ActPrecio2=1 OR @ActPrecio3=1 OR @ActPrecioU1=1 OR @ActPrecioU2=1 OR @ActPrecioU3=1)) BEGIN SET @factor=(SELECT Factor FROM SACONF) SET @orderbyfield=(SELECT TOP 1 ORDERBYFIELD FROM dbo.VW_ADM_INSTANCIAS WHERE CODINST=@CodInst ORDER BY ORDERBYFIELD) DECLARE TrigTempUpdate_Cursor CURSOR FOR Select V.CodInst From VW_ADM_INSTANCIAS V LEFT Join SAPROD P on V.CodInst=P.CodInst Where (V.TipoIns=0) And (SubString(V.OrderByField,1,Len(@orderbyfield+''))>=@orderbyfield+'') And (SubString(V.OrderByField,1,Len(@orderbyfield+''))<=@orderbyfield+'') Group By V.CodInst,V.HLevel,V.OrderByField,V.Descrip Order By V.OrderByField,V.Descrip; DECLARE @ID int OPEN TrigTempUpdate_Cursor; FETCH NEXT FROM TrigTempUpdate_Cursor INTO @ID WHILE @@FETCH_STATUS=0 BEGIN IF(EXISTS(SELECT @CodInst FROM SAINSTA_10 WHERE CodInst=@ID)) BEGIN UPDATE SAINSTA_10 SET Utilidad=@Utilidad WHERE CodInst=@ID END ELSE BEGIN INSERT SAINSTA_10 (CodInst,Utilidad) VALUES (@ID,@Utilidad) END FETCH NEXT FROM TrigTempUpdate_Cursor INTO @ID END; CLOSE TrigTempUpdate_Cursor; DEALLOCATE TrigTempUpdate_Cursor; END END", CadenaConexProbar)

                                ' When the flag is on, the SAINSTA group-10 catalog rows are
                                ' written and the trigger is enabled. When it is off, those rows
                                ' are deleted and the trigger is disabled. SAINSTA_10 and its
                                ' Utilidad values stay in place in both cases.
                                If dtsucursales.Rows(J)("ActUtilidadInstancia") = True OrElse dtsucursales.Rows(J)("ActUtilidadInstancia") = 1 Then
                                    ' The Utilidad field uses TipoCpo 106 with Longitud 13, the
                                    ' same pair as the SAPROD_10 price fields; the six ActPrecio
                                    ' flags below use 52 with Longitud 2.
                                    BaseDatos.NonQuery("INSERT INTO SAAGRUPOS (CodTbl,NumGrp,NombreGrp,AliasGrp,EsTrans,NMeses,NMovim) VALUES ('SAINSTA',10,'Utilidad','Utilidad del Departamento',0,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'Utilidad','% Utilidad',106,13,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecio1','Actualiza Precio 1 $',52,2,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecio2','Actualiza Precio 2 $',52,2,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecio3','Actualiza Precio 3 $',52,2,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecioU1','Actualiza Precio U1 $',52,2,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecioU2','Actualiza Precio U2 $',52,2,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAINSTA',10,'ActPrecioU3','Actualiza Precio U3 $',52,2,0,0)", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SATABL (tablename,tablealias) VALUES ('SAINSTA_10','Instancias:Utilidad')", CadenaConexProbar)
                                    BaseDatos.NonQuery("INSERT INTO SAFIEL (tablename,fieldname,fieldalias,datatype,selectable,searchable,sortable,autosearch,mandatory) VALUES ('SAINSTA_10','Utilidad','% Utilidad','dtDouble','T','T','T','F','F')", CadenaConexProbar)
                                    BaseDatos.NonQuery("ENABLE TRIGGER TGR_DS_SAINSTA_10_UTIL ON SAINSTA_10", CadenaConexProbar)
                                Else
                                    ' The off branch removes exactly what the on branch registers:
                                    ' SAINSTA group 10, its fields, and the SAINSTA_10 entries in
                                    ' SATABL and SAFIEL.
                                    BaseDatos.NonQuery("DELETE SAAGRUPOS WHERE CodTbl='SAINSTA' AND NumGrp='10'", CadenaConexProbar)
                                    BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl='SAINSTA' AND NumGrp='10'", CadenaConexProbar)
                                    BaseDatos.NonQuery("DELETE SATABL WHERE tablename='SAINSTA_10'", CadenaConexProbar)
                                    BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SAINSTA_10'", CadenaConexProbar)
                                    BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_SAINSTA_10_UTIL ON SAINSTA_10", CadenaConexProbar)
                                End If

                                'tgr 
                                NonQueryDDL("CREATE TRIGGER [dbo].[Tgr_DS_Product_New] ON [dbo].[SAPROD] FOR INSERT AS BEGIN DECLARE @CODPROD VARCHAR(20) DECLARE @CODINST INT DECLARE @PUTILIDAD DECIMAL(28,5) SELECT @CODPROD=CodProd,@CODINST=CodInst FROM INSERTED SET @PUTILIDAD=(SELECT TOP 1 ISNULL(Utilidad,0) FROM SAINSTA_10 WHERE CodInst=@CODINST) SET NOCOUNT ON; BEGIN INSERT INTO SAPROD_10 (CodProd,Costodolar) SELECT CodProd,0 FROM INSERTED WHERE NOT EXISTS (SELECT * FROM [dbo].[SAPROD_10] AS T WHERE INSERTED.CodProd=T.CodProd) UPDATE SAPROD_10 SET UtilDolarUni=@PUTILIDAD,Fecha=GETDATE() WHERE CodProd=@CODPROD END END", CadenaConexProbar)
                                ' This body must match the CREATE above. A new SAPROD row gets a
                                ' SAPROD_10 row with cost 0 and its instance's Utilidad. With no
                                ' SAINSTA_10 row for the instance, UtilDolarUni becomes NULL.
                                NonQueryDDL("ALTER TRIGGER [dbo].[Tgr_DS_Product_New] ON [dbo].[SAPROD] FOR INSERT AS BEGIN DECLARE @CODPROD VARCHAR(20) DECLARE @CODINST INT DECLARE @PUTILIDAD DECIMAL(28,5) SELECT @CODPROD=CodProd,@CODINST=CodInst FROM INSERTED SET @PUTILIDAD=(SELECT TOP 1 ISNULL(Utilidad,0) FROM SAINSTA_10 WHERE CodInst=@CODINST) SET NOCOUNT ON; BEGIN INSERT INTO SAPROD_10 (CodProd,Costodolar) SELECT CodProd,0 FROM INSERTED WHERE NOT EXISTS (SELECT * FROM [dbo].[SAPROD_10] AS T WHERE INSERTED.CodProd=T.CodProd) UPDATE SAPROD_10 SET UtilDolarUni=@PUTILIDAD,Fecha=GETDATE() WHERE CodProd=@CODPROD END END", CadenaConexProbar)


                                ' Created with a varchar(1000) parameter and then altered to
                                ' varchar(MAX). The CREATE succeeds only where the procedure is
                                ' missing, and the ALTER gives every branch the same final
                                ' signature. The procedure runs the text it receives under
                                ' DATEFORMAT YMD; on error it returns ERROR_NUMBER and
                                ' ERROR_MESSAGE as a result set instead of raising.
                                NonQueryDDL("CREATE PROCEDURE [dbo].[SP_SolreRel_Qry] @SQLQry varchar(1000) WITH ENCRYPTION AS BEGIN TRY SET DATEFORMAT YMD SET NOCOUNT ON BEGIN EXEC(@SQLQry); END END TRY BEGIN CATCH SELECT ERROR_NUMBER(),ERROR_MESSAGE() END CATCH", CadenaConexProbar)
                                NonQueryDDL("ALTER PROCEDURE [dbo].[SP_SolreRel_Qry] @SQLQry varchar(MAX) WITH ENCRYPTION AS BEGIN TRY SET DATEFORMAT YMD SET NOCOUNT ON BEGIN EXEC(@SQLQry); END END TRY BEGIN CATCH SELECT ERROR_NUMBER(),ERROR_MESSAGE() END CATCH", CadenaConexProbar)

                                If Not ExisteTabla("SolreRelMoneda", CadenaConexProbar) Then
                                    NonQueryDDL("CREATE TABLE [dbo].[SolreRelMoneda]([Id] [int] IDENTITY(1,1) NOT NULL,[CodTipoBd] [varchar](10) NOT NULL,[Descrip] [varchar](100) NULL,[CodIsoBase] [varchar](40) NULL,[SiglasIsoBase] [varchar](40) NULL,[CodIsoRef] [varchar](40) NULL,[SiglasIsoRef] [varchar](40) NULL,[TipoCalculo] [varchar](1) default '*' NOT NULL,[TipoRep] [varchar](1) default '*' NOT NULL,[Activo] [smallint] default 1 NOT NULL, CONSTRAINT [SolreRelMoneda_IX0] PRIMARY KEY CLUSTERED ([Id] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConexProbar)
                                End If
                                Dim pes As New DataTable
                                ' An empty SolreRelMoneda is seeded with the twelve pairs. A
                                ' populated one only has the letters VEF replaced by VES in both
                                ' columns, so other edits to it survive.
                                pes = BaseDatos.HacerQuery("SELECT * FROM SolreRelMoneda", CadenaConexProbar).Copy
                                If pes.Rows.Count = 0 Then
                                    InsertarSolreRelMoneda(CadenaConexProbar)
                                Else
                                    BaseDatos.NonQuery("UPDATE SolreRelMoneda SET SiglasIsoBase='VES' WHERE SiglasIsoBase='VEF'", CadenaConexProbar)
                                    BaseDatos.NonQuery("UPDATE SolreRelMoneda SET SiglasIsoRef='VES'  WHERE SiglasIsoRef='VEF'", CadenaConexProbar)
                                End If

                                ' A plain CREATE INDEX, built once; later passes fail on the
                                ' existing index name.
                                NonQueryDDL("CREATE INDEX idx_saitemfac_Otipo_Onumero ON SAITEMFAC (Otipo,Onumero);", CadenaConexProbar)

                                ' Created only when missing, so a later pass keeps the stored rows
                                ' and the trigger TGR_DS_SACOMP on SACOMP_10.
                                NonQueryDDL("IF OBJECT_ID('dbo.SACOMP_10') IS NULL CREATE TABLE [dbo].[SACOMP_10]([CodSucu] [varchar](5) NOT NULL,[TipoCom] [varchar](1) NOT NULL,[NumeroD] [varchar](30) NOT NULL,[CodProv] [varchar](30) NOT NULL,[Actualiza_Costos] [smallint] NULL,[Actualiza_Precio1] [smallint] NULL,[Actualiza_Precio2] [smallint] NULL,[Actualiza_Precio3] [smallint] NULL,[Actualiza_PrecioBs] [smallint] NULL,[Factor] [decimal](28,3) default '0' NOT NULL,[ConIva] [smallint] not null default '0', CONSTRAINT [SACOMP_10_IX0] PRIMARY KEY CLUSTERED ([CodSucu] ASC,[TipoCom] ASC,[NumeroD] ASC,[CodProv] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConexProbar)
                                If Not ExisteTabla("SACOMP_11", CadenaConexProbar) Then
                                    ' SACOMP_11 has column names containing spaces, which must be
                                    ' bracketed wherever they are queried.
                                    NonQueryDDL("CREATE TABLE [dbo].[SACOMP_11]([CodSucu] [varchar](5) NULL,[TipoCom] [varchar](1) NULL,[NumeroD] [varchar](30) NULL,[CodProv] [varchar](30) NULL,[Habilitar Prorrateo] [smallint] NULL,[Monto Deducible] [decimal](28,3) NULL) ON [PRIMARY]; ALTER TABLE [dbo].[SACOMP_11] ADD DEFAULT ((0)) FOR [Habilitar Prorrateo];", CadenaConexProbar)
                                End If

                                If Not ExisteTabla("DsAuditoria", CadenaConexProbar) Then
                                    NonQueryDDL("CREATE TABLE [dbo].[DsAuditoria]([NroCaso] [int] IDENTITY(1,1) NOT NULL,[Usuario] [varchar](20) NULL,[Estacion] [varchar](40) NULL,[FechaCaso] [datetime] NULL,[Caso] [varchar](max) NULL,[NroDocument] [varchar](40) NULL,[NroDocAfect] [varchar](40) NULL,[FechaDoc] [datetime] NULL,[Modulo] [varchar](100) NULL,[Empresa] [varchar](60) NULL, PRIMARY KEY CLUSTERED ([NroCaso] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY] TEXTIMAGE_ON [PRIMARY]", CadenaConexProbar)
                                End If
                                Dim saf As DataTable
                                ' DsAuditoria is created once, and its SAFIEL entries are added
                                ' only when none exist.
                                saf = BaseDatos.HacerQuery("SELECT * FROM SAFIEL WHERE tablename='DsAuditoria'", CadenaConexProbar).Copy
                                If saf.Rows.Count = 0 Then
                                    InsertarSafielDsAuditoria(CadenaConexProbar)
                                End If
                                ' Written on every pass with no lookup.
                                BaseDatos.NonQuery("INSERT INTO SATABL (tablename,tablealias) VALUES ('DsAuditoria','AUDITORIA_DS')", CadenaConexProbar)

                                ' The UNIQUE constraints set the natural keys: one planilla per
                                ' (NroPlanilla, CodSeguridad) and one import line per (TipoCom,
                                ' NumeroD, NroLinea). Code that writes these tables has to update,
                                ' not insert, when the key already exists.
                                If Not ExisteTabla("SolreRelPlanillaImp", CadenaConexProbar) Then
                                    NonQueryDDL("CREATE TABLE SolreRelPlanillaImp(Id INT IDENTITY(1,1) PRIMARY KEY,NumeroD VARCHAR(20) NOT NULL,NroPlanilla VARCHAR(20) NOT NULL,CodSeguridad VARCHAR(20) NOT NULL,FechaE DATETIME NULL,FechaLiq DATETIME NULL,FechaV DATETIME NULL,NroExpediente VARCHAR(20) NULL,NroAutoliquidacion VARCHAR(20) NULL,MtoTotal DECIMAL(28,5) NULL, CONSTRAINT UQ_SolreRelPlanillaImp UNIQUE (NroPlanilla,CodSeguridad));", CadenaConexProbar)
                                End If
                                If Not ExisteTabla("SolreRelDatosImp", CadenaConexProbar) Then
                                    NonQueryDDL("CREATE TABLE SolreRelDatosImp(Id INT IDENTITY(1,1) PRIMARY KEY,TipoCom VARCHAR(1) NOT NULL,NumeroD VARCHAR(20) NOT NULL,NroLinea INT NOT NULL DEFAULT 0,CodItem VARCHAR(15) NULL,Descrip VARCHAR(100) NULL,Cantidad DECIMAL(28,5) NOT NULL DEFAULT 0,CostoRef DECIMAL(28,5) NOT NULL DEFAULT 0,ValorFOB DECIMAL(28,5) NOT NULL DEFAULT 0,ValorFlete DECIMAL(28,5) NOT NULL DEFAULT 0,ValorCFR DECIMAL(28,5) NOT NULL DEFAULT 0,AdValorRem DECIMAL(28,5) NOT NULL DEFAULT 0,ValorSeniatTn DECIMAL(28,5) NOT NULL DEFAULT 0,ValorCFRImp DECIMAL(28,5) NOT NULL DEFAULT 0,GastoAduana DECIMAL(28,5) NOT NULL DEFAULT 0,TotalImp DECIMAL(28,5) NOT NULL DEFAULT 0,CostoAct DECIMAL(28,5) NOT NULL DEFAULT 0,CostoActRef DECIMAL(28,5) NOT NULL DEFAULT 0,CodProv VARCHAR(15) NULL, CONSTRAINT UQ_SolreRelDatosImp UNIQUE (TipoCom,NumeroD,NroLinea));", CadenaConexProbar)
                                End If
                                ' Both factor columns are NOT NULL with default 0, so they can be
                                ' added to a table that already has rows.
                                NonQueryDDL("
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SolreRelDatosImp') AND name='FactorPlanilla')
                                        ALTER TABLE SolreRelDatosImp ADD [FactorPlanilla] DECIMAL(28,5) NOT NULL DEFAULT 0;
                                    IF NOT EXISTS (SELECT 1 FROM sys.columns WHERE object_id=OBJECT_ID('SolreRelDatosImp') AND name='FactorFlete')
                                        ALTER TABLE SolreRelDatosImp ADD [FactorFlete] DECIMAL(28,5) NOT NULL DEFAULT 0;
                                ", CadenaConexProbar)

                                ' SolreRelTasas gets named defaults: 0 for both rates and the
                                ' current date for Fecha.
                                If Not ExisteTabla("SolreRelTasas", CadenaConexProbar) Then
                                    NonQueryDDL("CREATE TABLE [dbo].[SolreRelTasas]([Id] [int] IDENTITY(1,1) NOT NULL,[Usd] [decimal](28,4) NOT NULL,[Eur] [decimal](28,4) NOT NULL,[Fecha] [datetime] NOT NULL) ON [PRIMARY]; ALTER TABLE [dbo].[SolreRelTasas] ADD CONSTRAINT [DF_SolreRelTasas_Usd] DEFAULT ((0)) FOR [Usd]; ALTER TABLE [dbo].[SolreRelTasas] ADD CONSTRAINT [DF_SolreRelTasas_Eur] DEFAULT ((0)) FOR [Eur]; ALTER TABLE [dbo].[SolreRelTasas] ADD CONSTRAINT [DF_SolreRelTasas_Fecha] DEFAULT (getdate()) FOR [Fecha];", CadenaConexProbar)
                                End If

                                If Not ExisteTabla("Ds_telegram_destinos", CadenaConexProbar) Then
                                    NonQueryDDL("CREATE TABLE [dbo].[Ds_telegram_destinos]([id] INT IDENTITY(1,1) NOT NULL PRIMARY KEY,[chat_id] VARCHAR(50) NOT NULL,[nombre] VARCHAR(100) NULL,[activo] BIT NOT NULL DEFAULT 1)", CadenaConexProbar)
                                End If

                                ' Runs after the SASERV_10 batch, so the companion rows it writes
                                ' find fecha already a varchar and CodUsua already present.
                                InsertarDatosImportacion(CadenaConexProbar)
                                ' A unique index over SACOMP on (CodSucu, CodProv, TipoCom,
                                ' NumeroD). The CREATE fails and is ignored when the index already
                                ' exists or when duplicate purchases are present, and in that case
                                ' the branch carries on without it.
                                NonQueryDDL("CREATE UNIQUE NONCLUSTERED INDEX IX_SACOMP_CodSucu_Prov_Tipo_Numero ON dbo.SACOMP (CodSucu ASC,CodProv ASC,TipoCom ASC,NumeroD ASC);", CadenaConexProbar)

                                ' Six of these views are CREATE OR ALTER and are refreshed on
                                ' every pass; VW_ADM_SACOMP_DS is built only once. They come after
                                ' the SATAXES columns that several of them read.
                                NonQueryDDL(GetViewVwAdmSaacxpDs(), CadenaConexProbar)
                                NonQueryDDL(GetViewVwAdmSaacxcDs(), CadenaConexProbar)
                                NonQueryDDL(GetViewVwAdmIsLrXmlDs(), CadenaConexProbar)
                                NonQueryDDL(GetViewVwAdmRetivaTxtDs(), CadenaConexProbar)
                                NonQueryDDL(GetViewVwAdmSacompDs(), CadenaConexProbar)
                                NonQueryDDL(GetViewItemsInvDs(), CadenaConexProbar)
                                NonQueryDDL(GetViewVwAdmItemsFacturaDs(), CadenaConexProbar)

                                ' The two IVA books and the two date-swap triggers are installed
                                ' only where verSistema is at least 9070300; on other branches
                                ' this code neither creates nor removes them.
                                If verSistema >= 9070300 Then
                                    NonQueryDDL(GetViewVwAdmDsLibroIvaVentas(), CadenaConexProbar)
                                    NonQueryDDL(GetTriggerFechaCompra(), CadenaConexProbar)
                                    NonQueryDDL(GetTriggerFechaCxp(), CadenaConexProbar)
                                    NonQueryDDL(GetViewVwAdmDsLibroComprasIva(), CadenaConexProbar)
                                End If

                                ' Runs after all schema steps of the branch and before the
                                ' Revision stamp.
                                ImportarDatos(CadenaConexProbar)

                                ' The stamp is written after every step, including steps
                                ' NonQueryDDL reported as failed, so a branch is revisited only
                                ' when revisionVersion changes. An exception before this line goes
                                ' to the outer Catch: it leaves this branch unstamped and also
                                ' ends the loop for the remaining branches.
                                BaseDatos.NonQuery("UPDATE sucursales SET Revision='" & revisionVersion & "' WHERE seq='" & dtsucursales.Rows(J)("seq").ToString().Replace("'", "''") & "'", CadenaConex)
                                ActualizarEstado("Sucursal " & dtsucursales.Rows(J).Item("basededatos").ToString & " completada.")
                            End If
                        Next
                    End If
            End Select
            ' Runs whether or not a version matched. Timer1_Tick sets UrlWeb again on the UI
            ' thread after this method returns.
            UrlWeb = BuscarUrlConex()
        Catch ex As Exception
            ' The single catch for the whole migration logs the message and does not rethrow, so
            ' Timer1_Tick still goes on to close the form.
            RegistrarLog(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Starts the migration when the form's timer fires.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Timer1.Tick
        ' Stopping the timer first keeps it from firing again while the long migration runs, so
        ' the migration starts only once per form.
        Timer1.Stop()
        lblEstado.Text = "Verificando versión..."
        ' Task.Run moves the migration off the UI thread so the form keeps responding. The
        ' returned task is not awaited, and errors are handled inside the lambda.
        Task.Run(Async Function()
                     Try
                         Await EjecutarMigracion()
                         ' After the migration has finished, BuscarUrlConex and Close run on the
                         ' UI thread through Invoke.
                         Invoke(Sub()
                                    UrlWeb = BuscarUrlConex()
                                    Me.Close()
                                End Sub)
                     Catch ex As Exception
                         ' An exception from the closing step is logged through a second Invoke,
                         ' and the form is then not closed by this code.
                         Invoke(Sub() RegistrarLog(ex.Message))
                     End Try
                 End Function)
    End Sub
End Class
