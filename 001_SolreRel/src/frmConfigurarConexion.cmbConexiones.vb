' Applies a connection chosen in cmbConexiones to the form and to the chosen database. A typed
' name is matched to a list entry, and the connection is tested. Only if the test passes does the
' handler rebuild the SAPROD_10/SASERV_10 extension tables and their metadata, create a view and
' an insert trigger, and then load that connection's sucursales row into the option controls and
' form-level variables. The deposit, user and currency lists come from CadenaConexSucursal, while
' sucursales is read and written through CadenaConex. The order matters: the test gates every
' later step, and ocultarRef is read before the version checks decide whether it is shown.
Partial Public Class frmConfigurarConexion
    Inherits Form

    ''' <summary>
    ''' WinForms raises SelectionChangeCommitted only for a choice the user commits. Setting
    ''' SelectedIndex or SelectedValue from code, as this handler does, does not raise it again, so
    ''' the handler cannot re-enter itself.
    ''' </summary>
    Private Sub cmbConexiones_SelectionChangeCommitted(sender As Object, e As EventArgs) Handles cmbConexiones.SelectionChangeCommitted
        Dim c As Integer
        c = 0
        ' A value of 0 with non-blank text means the user typed a name that is not bound to an
        ' item. SelectedValue is an Object, so this comparison and the later ones rely on late
        ' binding. And evaluates both sides, which is harmless here because neither side has side
        ' effects.
        If cmbConexiones.SelectedValue = 0 And cmbConexiones.Text.Trim <> "" Then
            ' FindString returns the index of the first item whose text starts with the typed
            ' text, ignoring case, or -1 when none matches.
            c = cmbConexiones.FindString(cmbConexiones.Text.Trim)
            ' Setting the index to -1 clears the selection, so an unmatched name leaves no
            ' selected value for the test below.
            cmbConexiones.SelectedIndex = c
        End If

        ' Every database step and every control change below runs only for a positive selected
        ' value.
        If cmbConexiones.SelectedValue > 0 Then
            ' Cursor.Current shows the wait cursor only until the application next processes
            ' messages, which covers the long run of statements that follows.
            Cursor.Current = Cursors.WaitCursor
            ' Runs before any use of CadenaConexProbar and receives the same selected value. It is
            ' called again further down before the sucursales lookup.
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim RespConectProbar As Boolean
            ' When the test fails, the handler shows the error and returns. The edit buttons and
            ' option controls then keep whatever state they had before.
            RespConectProbar = BaseDatos.ProbarConexion(CadenaConexProbar)
            If RespConectProbar = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            Else
                ' Everything from here to the end runs only after a successful test, starting with
                ' switching the button pair: edit is enabled and new-connection is disabled.
                BuscarDatosSaintSucursal(CadenaConexProbar)
                btnEditar.Enabled = True
                btnNewConexion.Enabled = False

                ' Removes the PorPvp1 to PorPvp3 columns from SAPROD_10 and then their
                ' registrations in SAFIEL and SAACAMPOS. The Boolean results are discarded, so
                ' each statement is attempted no matter how the previous one ended.
                Call BaseDatos.NonQuery("ALTER TABLE SAPROD_10 DROP COLUMN [PorPvp1] ", CadenaConexProbar)
                Call BaseDatos.NonQuery("ALTER TABLE SAPROD_10 DROP COLUMN PorPvp2 ", CadenaConexProbar)
                Call BaseDatos.NonQuery("ALTER TABLE SAPROD_10 DROP COLUMN [PorPvp3] ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SAPROD_10' AND fieldname='PorPvp1' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SAPROD_10' AND fieldname='PorPvp2' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SAPROD_10' AND fieldname='PorPvp3' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl='SAPROD' AND NumGrp=10 AND NombCpo='PorPvp1' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl='SAPROD' AND NumGrp=10 AND NombCpo='PorPvp2' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl='SAPROD' AND NumGrp=10 AND NombCpo='PorPvp3' ", CadenaConexProbar)

                ' Same cleanup for SASERV_10: the three PorPvp columns, their SAFIEL rows and
                ' their SAACAMPOS rows under CodTbl SASERV, group 10.
                Call BaseDatos.NonQuery("ALTER TABLE SASERV_10 DROP COLUMN [PorPvp1] ", CadenaConexProbar)
                Call BaseDatos.NonQuery("ALTER TABLE SASERV_10 DROP COLUMN [PorPvp2] ", CadenaConexProbar)
                Call BaseDatos.NonQuery("ALTER TABLE SASERV_10 DROP COLUMN [PorPvp3] ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SASERV_10' AND fieldname='PorPvp1' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SASERV_10' AND fieldname='PorPvp2' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAFIEL WHERE tablename='SASERV_10' AND fieldname='PorPvp3' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl='SASERV' AND NumGrp=10 AND NombCpo='PorPvp1' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl='SASERV' AND NumGrp=10 AND NombCpo='PorPvp2' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl='SASERV' AND NumGrp=10 AND NombCpo='PorPvp3' ", CadenaConexProbar)

                Dim rspUpdPrecios_10 As Boolean
                ' The products extension table is keyed on CodProd and every value column is NOT
                ' NULL with a default. A row inserted with only CodProd and Costodolar, as the
                ' trigger below does, gets 0 for the dollar prices and the declared text defaults
                ' for Fecha and CodUsua.
                rspUpdPrecios_10 = BaseDatos.NonQuery("IF OBJECT_ID('dbo.SAPROD_10') IS NOT NULL DROP TABLE #dbo.SAPROD_10 " _
                & "CREATE TABLE [dbo].[SAPROD_10](" _
                & "	[CodProd] [varchar](15) NOT NULL," _
                & "[Dolar] [decimal](28, 5) default 0 not null," _
                & "	[Pvpdolar1] [decimal](28, 5) default 0 not null," _
                & "[Pvpdolar2] [decimal](28, 5) default 0 not null," _
                & "[Pvpdolar3] [decimal](28, 5) default 0 not null," _
                & "[Costodolar] [decimal](28, 5) default 0 not null," _
                & "[Fecha] [varchar](50) default '01/01/2020' not null," _
                & "[CodUsua] [varchar](50) default 'SAINT' not null, " _
                & "CONSTRAINT [SAPROD_10_IX0] PRIMARY KEY CLUSTERED ([CodProd] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConexProbar)
                ' The group, field and table registrations below run only when the statement above
                ' reports False. The same numeric type codes and lengths are used for every
                ' decimal column, with a different pair for Fecha.
                If rspUpdPrecios_10 = False Then
                    ' Registers group 10 of SAPROD with the name '$' and alias '$ REF'. The UPDATE
                    ' further down sets these same two values again whichever branch ran.
                    Call BaseDatos.NonQuery("INSERT INTO SAAGRUPOS (CodTbl,NumGrp,NombreGrp,AliasGrp,EsTrans,NMeses,NMovim) VALUES ('SAPROD',10,'$','$ REF',0,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAPROD',10,'Costodolar','Costodolar',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAPROD',10,'Dolar','Dolar',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAPROD',10,'Fecha','Fecha',167,16,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAPROD',10,'Pvpdolar1','Pvpdolar1',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAPROD',10,'Pvpdolar2','Pvpdolar2',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SAPROD',10,'Pvpdolar3','Pvpdolar3',106,13,0,0)", CadenaConexProbar)

                    ' Gives SAPROD_10 its display alias. This alias is also reapplied by an UPDATE
                    ' after both table blocks.
                    Call BaseDatos.NonQuery("INSERT INTO SATABL (tablename,tablealias) VALUES ('SAPROD_10','Inventario:$')", CadenaConexProbar)
                End If

                Dim rspUpdPrecios_serv_10 As Boolean
                ' Unlike SAPROD_10, every non-key column of SASERV_10 is NULL-able with no
                ' default. Code that reads service rows therefore has to expect NULL where product
                ' rows hold 0.
                rspUpdPrecios_serv_10 = BaseDatos.NonQuery("IF OBJECT_ID('dbo.SASERV_10') IS NOT NULL DROP TABLE #dbo.SASERV_10 " _
                & "CREATE TABLE [dbo].[SASERV_10](" _
                & "	[CodServ] [varchar](15) NOT NULL," _
                & "[Dolar] [decimal](28, 5) NULL," _
                & "	[Pvpdolar1] [decimal](28, 5) NULL," _
                & "[Pvpdolar2] [decimal](28, 5) NULL," _
                & "[Pvpdolar3] [decimal](28, 5) NULL," _
                & "[Costodolar] [decimal](28, 5) NULL," _
                & "[Fecha] [varchar](50) NULL," _
                & "[CodUsua] [varchar](50) NULL, " _
                & "CONSTRAINT [SASERV_10_IX0] PRIMARY KEY CLUSTERED ([CodServ] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]", CadenaConexProbar)

                ' Mirrors the product registrations for SASERV: group 10, the same six fields, and
                ' the 'Servicios:$' alias, again only when the create statement reports False.
                If rspUpdPrecios_serv_10 = False Then
                    Call BaseDatos.NonQuery("INSERT INTO SAAGRUPOS (CodTbl,NumGrp,NombreGrp,AliasGrp,EsTrans,NMeses,NMovim) VALUES ('SASERV',10,'$','$ REF',0,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'Costodolar','Costodolar',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'Dolar','Dolar',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'Fecha','Fecha',167,16,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'Pvpdolar1','Pvpdolar1',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'Pvpdolar2','Pvpdolar2',106,13,0,0)", CadenaConexProbar)
                    Call BaseDatos.NonQuery("INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SASERV',10,'Pvpdolar3','Pvpdolar3',106,13,0,0)", CadenaConexProbar)

                    Call BaseDatos.NonQuery("INSERT INTO SATABL (tablename,tablealias) VALUES ('SASERV_10','Servicios:$')", CadenaConexProbar)

                End If

                ' These four UPDATEs run on every successful selection. They force the group names
                ' and table aliases to the same values whether the rows were inserted just now or
                ' already existed.
                Call BaseDatos.NonQuery("UPDATE SAAGRUPOS SET NombreGrp='$',AliasGrp='$ REF' WHERE CodTbl='SAPROD' AND NumGrp='10' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("UPDATE SAAGRUPOS SET NombreGrp='$',AliasGrp='$ REF' WHERE CodTbl='SASERV' AND NumGrp='10' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("UPDATE SATABL SET tablealias ='Inventario:$' WHERE tablename='SAPROD_10' ", CadenaConexProbar)
                Call BaseDatos.NonQuery("UPDATE SATABL SET tablealias ='Servicios:$' WHERE tablename='SASERV_10' ", CadenaConexProbar)

                ' SQL Server rejects CREATE VIEW for a view that already exists, so editing this
                ' SELECT does not change a database where the view was created earlier. The view
                ' covers SAFACT rows of types A to D. Most amounts are multiplied by Signo so that
                ' documents of opposite sign subtract when summed, but MtoFinanc and Factor are
                ' not.
                Call BaseDatos.NonQuery("Create View [dbo].[VW_DS_FACNEV] AS " _
                & "SELECT CodSucu, TipoFac, NumeroD, CodEsta, CodUsua, NumeroC, NumeroR, NumeroF, NumeroP, CodVend, Signo, CodClie, Descrip, ID3, " _
                & "Direc1, Direc2, Direc3, ZipCode, Telef, FechaT, FechaE, FechaV, FechaI,Signo * TotalPrd AS TotalPrd, Signo * TotalSrv AS TotalSrv, " _
                & "Signo * (TGravable + TGravable0) AS TGravable, Signo * TExento AS TExento, Signo * Monto AS Monto, " _
                & "Signo * (Descto1 + Descto2) AS Monto_Descto,Signo * MtoTax AS MtoTax, Signo * Fletes AS Fletes, Signo * Monto AS Monto_Neto, " _
                & "Signo * (Monto + MtoTax + Fletes) AS Monto_Bruto, Signo * MtoTotal AS MontoTotal, Signo * MtoExtra AS MtoExtra, " _
                & "MtoFinanc AS MtoFinanc, Signo * Credito AS Credito, Signo * Contado AS Contado, Signo * CancelI AS CancelI, Signo * CancelA AS CancelA, " _
                & "Signo * CancelE AS CancelE, Signo * CancelC AS CancelC, Signo * CancelT AS CancelT, Signo * CancelG AS CancelG, Signo * Descto1 AS Descto1, " _
                & "Signo * Descto2 AS Descto2, Signo * CostoPrd AS CostoPrd, Signo * CostoSrv AS CostoSrv, Signo * (CostoPrd + CostoSrv) AS Monto_Costo, " _
                & "Signo * DesctoP AS DesctoP, Signo * RetenIVA AS RetenIVA, Signo * Cambio AS Cambio, " _
                & "Signo * (Monto - (CostoPrd + CostoSrv)) AS Monto_Utili, " _
                & "Signo * COALESCE ((Monto - (CostoPrd + CostoSrv)) / NULLIF (Monto, 0) * 100, 0) AS Monto_PorUtil, " _
                & "Signo * COALESCE ((Monto - (MtoComiVta + MtoComiVtaD)) / NULLIF (Monto, 0) * 100, 0) AS Monto_PorComi, " _
                & "Signo * COALESCE ((Contado - (MtoComiCob + MtoComiCobD)) / NULLIF (Contado, 0) * 100, 0) AS Monto_PorComiCob, " _
                & "Signo * MtoComiVta AS MtoComiVta, Signo * MtoComiCob AS MtoComiCob, Signo * MtoComiVtaD AS MtoComiVtaD, " _
                & "Signo * MtoComiCobD AS MtoComiCobD, Signo * (MtoComiVta + MtoComiVtaD) AS TotMtoComiVta, Signo * (MtoComiCob + MtoComiCobD) AS TotMtoComiCob, " _
                & "CodUbic, OrdenC, CodOper, DetalChq, NGiros, NMeses, NroCtrol, Notas1, Notas2, Notas3, Notas4, Notas5, Notas6, Notas7, Notas8, Notas9, Notas10," _
                & "Factor " _
                & "FROM  dbo.SAFACT AS FA WITH (NOLOCK) " _
                & "WHERE TipoFac IN ('A', 'B','C','D') ", CadenaConexProbar)

                ' The insert trigger on SAPROD copies each inserted CodProd into SAPROD_10 with
                ' Costodolar 0, skipping codes already present. Because it selects from INSERTED
                ' as a set, a multi-row insert adds one row per new code. WITH ENCRYPTION hides
                ' the trigger text in the catalog, and the same exists-already rule as the view
                ' applies to CREATE TRIGGER.
                Call BaseDatos.NonQuery("CREATE TRIGGER [dbo].[Tgr_DS_Product_New] ON  [dbo].[SAPROD]  WITH ENCRYPTION" _
                & " FOR INSERT " _
                & "AS " _
                & "BEGIN " _
                & "DECLARE @CODPROD VARCHAR(20) " _
                & "SELECT  @CODPROD = CodProd FROM INSERTED " _
                & "SET NOCOUNT ON; " _
                & "BEGIN " _
                & "INSERT INTO SAPROD_10 ( CodProd, Costodolar ) " _
                & "SELECT CodProd, 0 " _
                & "FROM INSERTED " _
                & "WHERE NOT EXISTS (SELECT * FROM [dbo].[SAPROD_10] AS T WHERE INSERTED.CodProd = T.CodProd) " _
                & "END " _
                & "END", CadenaConexProbar)


                ' Unlocks the option controls once the connection is proven. Some are adjusted
                ' again below: the two IVA radio buttons are disabled near the end of the
                ' sucursales block, the Pvp radio pair follows ActDolarRefPvp, and chkProdImp
                ' follows the version check.
                chkActualizaCompra.Enabled = True
                chkActCxC.Enabled = True
                chkSAACXC.Enabled = True
                chkSAACXP.Enabled = True
                rbConIva.Enabled = True
                rbSinIva.Enabled = True
                chkMonedaClie.Enabled = True
                chkMonedaProv.Enabled = True
                chkUtilidadDepartamento.Enabled = True
                chkDolarRef.Enabled = True
                chkDolarRefPvp.Enabled = True
                rbConIvaPvp.Enabled = True
                rbSinIvaPvp.Enabled = True
                ActPresu.Enabled = True
                chkPrecio1.Enabled = True
                chkPrecio2.Enabled = True
                chkPrecio3.Enabled = True
                chkPrecioU1.Enabled = True
                chkPrecioU2.Enabled = True
                chkPrecioU3.Enabled = True
                chkCostos.Enabled = True
                chkCostoPro.Enabled = True
                chkCostoAnt.Enabled = True
                chkIva.Enabled = True
                chkIvaCosto.Enabled = True
                chkProdImp.Enabled = True
                chkProrrateo.Enabled = True
                chkVerModuloPrecios.Enabled = True
                chkAuditoriaPrecios.Enabled = True
                chkCostoCompraRef.Enabled = True
                chkFactorCxC.Enabled = True
                chkCompraInternacionalLibroIva.Enabled = True
                chkComprasTesoroLibroIva.Enabled = True
                chkNotificarFactor.Enabled = True

                ' Holds the sucursales ocultarRef flag until the version check near the end
                ' decides whether chkOcultarRef is shown. It stays False when no sucursales row is
                ' found.
                Dim ocultarRef As Boolean = False


                'Setear deposito
                ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)

                Dim dt As DataTable
                dt = New DataTable

                dt = New DataTable

                ' Reads the configuration row through CadenaConex, unlike the other queries, which
                ' use CadenaConexProbar or CadenaConexSucursal. CInt turns the selected value into
                ' an integer before it is placed in the SQL text.
                dt = BaseDatos.HacerQuery("SELECT * FROM sucursales WHERE seq='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)

                ' Only the first matching row is read. With no row, only the deposit variables are
                ' reset, and every option checkbox keeps the state left by the previous selection.
                If dt.Rows.Count > 0 Then
                    ' When UsaDepo is set, the stored CodDepo becomes the deposit that is
                    ' preselected further down.
                    If dt.Rows(0).Item("UsaDepo") Then
                        BDDepo = "1"
                        BDCodDepo = dt.Rows(0).Item("CodDepo")
                    Else
                        BDDepo = "0"
                        BDCodDepo = ""
                    End If

                    'Visbilidad final Zorrito
                    Dim Curr As String = Environment.CurrentDirectory & "\"
                    ' The old image is kept so that it can be disposed only after the new one is
                    ' assigned, and the PictureBox therefore never holds a disposed image.
                    ' Image.FromFile keeps its file open until the image is disposed.
                    Dim imgAnterior As Image = PictureBox1.Image
                    ' The file names are resolved against Environment.CurrentDirectory, the
                    ' process working directory. Image.FromFile throws if the file is not found
                    ' there.
                    If dt.Rows(0).Item("NeVisible") Then
                        PictureBox1.Image = Image.FromFile(Curr & "Zorro.png")
                    Else
                        PictureBox1.Image = Image.FromFile(Curr & "ZorroDown.png")
                    End If
                    If imgAnterior IsNot Nothing Then imgAnterior.Dispose()

                    'User Depositar
                    If IsDBNull(dt.Rows(0).Item("CodUserDepo")) Then
                        ' An empty string stands for no depositor user. The user combo below reads
                        ' it that way, leaving chkUsuario unchecked.
                        BDCodUserDepo = ""
                    Else
                        BDCodUserDepo = dt.Rows(0).Item("CodUserDepo")
                    End If


                    'chkPrecio1 
                    If dt.Rows(0).Item("precio1") = True Then
                        ' Each price and cost flag is written both to its checkbox and to a
                        ' matching var_ field, so the field keeps the loaded value alongside the
                        ' control.
                        chkPrecio1.Checked = True
                        var_chkPrecio1 = True
                    Else
                        chkPrecio1.Checked = False
                        var_chkPrecio1 = False
                    End If

                    'chkPrecio2
                    If dt.Rows(0).Item("precio2") = True Then
                        chkPrecio2.Checked = True
                        var_chkPrecio2 = True
                    Else
                        chkPrecio2.Checked = False
                        var_chkPrecio2 = False
                    End If
                    'chkPrecio3
                    If dt.Rows(0).Item("precio3") = True Then
                        chkPrecio3.Checked = True
                        var_chkPrecio3 = True
                    Else
                        chkPrecio3.Checked = False
                        var_chkPrecio3 = False
                    End If

                    'chkPrecioU1
                    If dt.Rows(0).Item("preciou1") = True Then
                        chkPrecioU1.Checked = True
                        var_chkPrecioU1 = True
                    Else
                        chkPrecioU1.Checked = False
                        var_chkPrecioU1 = False
                    End If

                    'chkPrecioU2
                    If dt.Rows(0).Item("preciou2") = True Then
                        chkPrecioU2.Checked = True
                        var_chkPrecioU2 = True
                    Else
                        chkPrecioU2.Checked = False
                        var_chkPrecioU2 = False
                    End If
                    'chkPrecioU3
                    If dt.Rows(0).Item("preciou3") = True Then
                        chkPrecioU3.Checked = True
                        var_chkPrecioU3 = True
                    Else
                        chkPrecioU3.Checked = False
                        var_chkPrecioU3 = False
                    End If
                    'chkCostos
                    If dt.Rows(0).Item("costo") = True Then
                        chkCostos.Checked = True
                        var_chkCostos = True
                    Else
                        chkCostos.Checked = False
                        var_chkCostos = False
                    End If
                    'chkCostoPro
                    If dt.Rows(0).Item("costopro") = True Then
                        chkCostoPro.Checked = True
                        var_chkCostoPro = True
                    Else
                        chkCostoPro.Checked = False
                        var_chkCostoPro = False
                    End If
                    'chkCostoAnt
                    If dt.Rows(0).Item("costoant") = True Then
                        chkCostoAnt.Checked = True
                        var_chkCostoAnt = True
                    Else
                        chkCostoAnt.Checked = False
                        var_chkCostoAnt = False
                    End If
                    'chkIva
                    BDIva = dt.Rows(0).Item("coniva")
                    'chkIvaCosto
                    BDIvaCosto = dt.Rows(0).Item("ConIvaCosto")
                    ' BDIva and BDIvaCosto start as the raw column values and are normalised to
                    ' "1" or "0" here. For example, a stored 1 converts with CBool to True and
                    ' leaves BDIva as "1", and 0 leaves "0".
                    If CBool(BDIva) = True Then
                        chkIva.Checked = True
                        var_chkIva = True
                        BDIva = "1"
                    Else
                        chkIva.Checked = False
                        var_chkIva = False
                        BDIva = "0"
                    End If

                    If CBool(BDIvaCosto) = True Then
                        chkIvaCosto.Checked = True
                        var_chkIvaCosto = True
                        BDIvaCosto = "1"
                    Else
                        chkIvaCosto.Checked = False
                        var_chkIvaCosto = False
                        BDIvaCosto = "0"
                    End If

                    ' The flags from here on are copied to their checkboxes only, with no var_
                    ' field kept alongside.
                    If dt.Rows(0).Item("UsaProdImp") = True Then
                        chkProdImp.Checked = True
                    Else
                        chkProdImp.Checked = False
                    End If

                    ' chkProrrateo is set again further down from the same ActProrrateoCompra
                    ' column, where the value is also kept in ActProrrateoCompraChk.
                    If dt.Rows(0).Item("ActProrrateoCompra") = True Then
                        chkProrrateo.Checked = True
                    Else
                        chkProrrateo.Checked = False
                    End If

                    If dt.Rows(0).Item("verPreciosModuloAct") = True Then
                        chkVerModuloPrecios.Checked = True
                    Else
                        chkVerModuloPrecios.Checked = False
                    End If

                    If dt.Rows(0).Item("audPrecio10") = True Then
                        chkAuditoriaPrecios.Checked = True
                    Else
                        chkAuditoriaPrecios.Checked = False
                    End If

                    If dt.Rows(0).Item("factorCxC") = True Then
                        chkFactorCxC.Checked = True
                    Else
                        chkFactorCxC.Checked = False
                    End If

                    ' BDUSD keeps the raw sivanova value, and only the string "1" checks chkBD.
                    BDUSD = dt.Rows(0).Item("sivanova")
                    If BDUSD = "1" Then
                        chkBD.Checked = True
                    Else
                        chkBD.Checked = False
                    End If
                    ' ActCompraChk goes through CBool, whereas ActCxCChk below is compared with
                    ' the string "1", so the two columns are tested differently.
                    ActCompraChk = dt.Rows(0).Item("ActCompra")
                    If CBool(ActCompraChk) = True Then
                        chkActualizaCompra.Checked = True
                    Else
                        chkActualizaCompra.Checked = False
                    End If

                    ' Enabling the IVA radio pair here has no lasting effect, because both buttons
                    ' are disabled again after ActProrrateoCompra is read.
                    ActCxCChk = dt.Rows(0).Item("ActCxC")
                    If ActCxCChk = "1" Then
                        chkActCxC.Checked = True
                        rbConIva.Enabled = True
                        rbSinIva.Enabled = True
                    Else
                        chkActCxC.Checked = False
                        rbConIva.Enabled = False
                        rbSinIva.Enabled = False
                    End If

                    ActSAACXC = dt.Rows(0).Item("ActSAACXC")
                    If CBool(ActSAACXC) = True Then
                        chkSAACXC.Checked = True
                    Else
                        chkSAACXC.Checked = False
                    End If

                    ActSAACXP = dt.Rows(0).Item("ActSAACXP")
                    If CBool(ActSAACXP) = True Then
                        chkSAACXP.Checked = True
                    Else
                        chkSAACXP.Checked = False
                    End If

                    ' Selecting a connection writes ActSP='1' to this sucursales row every time,
                    ' and the checkbox is checked to match.
                    Call BaseDatos.NonQuery("UPDATE sucursales SET ActSP='1'  WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                    chkSP.Checked = True

                    ' Exactly one of the two radio buttons ends checked: rbConIva for "1" and
                    ' rbSinIva for any other value.
                    ActNeIvaChk = dt.Rows(0).Item("ActNeIva")
                    If ActNeIvaChk = "1" Then
                        rbConIva.Checked = True
                        rbSinIva.Checked = False
                    Else
                        rbConIva.Checked = False
                        rbSinIva.Checked = True
                    End If

                    ActPresuChk = dt.Rows(0).Item("ActPresupuesto")

                    If CBool(ActPresuChk) = True Then
                        ActPresu.Checked = True
                    Else
                        ActPresu.Checked = False
                    End If

                    ActProrrateoCompraChk = dt.Rows(0).Item("ActProrrateoCompra")

                    If CBool(ActProrrateoCompraChk) = True Then
                        chkProrrateo.Checked = True
                    Else
                        chkProrrateo.Checked = False
                    End If

                    ' From here on both IVA radio buttons stay disabled for every loaded row,
                    ' whatever ActCxC held.
                    rbConIva.Enabled = False
                    rbSinIva.Enabled = False
                    ' These four flags are assigned straight to Checked, which requires each
                    ' column to convert to Boolean.
                    chkMonedaClie.Checked = dt.Rows(0).Item("EsMonedaClie")
                    chkMonedaProv.Checked = dt.Rows(0).Item("EsMonedaProv")
                    chkUtilidadDepartamento.Checked = dt.Rows(0).Item("ActUtilidadInstancia")
                    chkDolarRef.Checked = dt.Rows(0).Item("ActDolarRef")
                    ' This flag decides both the checkbox and whether the Pvp radio pair can be
                    ' changed. The pair's checked state comes from ActRefPvpIva just below.
                    If dt.Rows(0).Item("ActDolarRefPvp") = "1" Then
                        chkDolarRefPvp.Checked = True
                        rbConIvaPvp.Enabled = True
                        rbSinIvaPvp.Enabled = True
                    Else
                        chkDolarRefPvp.Checked = False
                        rbConIvaPvp.Enabled = False
                        rbSinIvaPvp.Enabled = False
                    End If

                    If dt.Rows(0).Item("ActRefPvpIva") = "1" Then
                        rbConIvaPvp.Checked = True
                        rbSinIvaPvp.Checked = False
                    Else
                        rbConIvaPvp.Checked = False
                        rbSinIvaPvp.Checked = True
                    End If

                    ' The currency types are the chosen branch's own SolreRelMoneda rows.
                    cmbTipoMoneda.DataSource = BaseDatos.HacerQuery("SELECT CodTipoBd,Descrip FROM SolreRelMoneda ORDER BY CodTipoBd", CadenaConexSucursal)
                    ' DisplayMember and ValueMember are set after DataSource, and the stored
                    ' CodTipoBd is then selected among the loaded rows.
                    cmbTipoMoneda.DisplayMember = "Descrip"
                    cmbTipoMoneda.ValueMember = "CodTipoBd"
                    cmbTipoMoneda.SelectedValue = dt.Rows(0).Item("CodTipoBd")
                    'textBoxes
                    txtMonedaBase.Text = BuscarTipoMonedaBd("CodIsoBase", dt.Rows(0).Item("CodTipoBd"))
                    ' Each currency detail comes from its own BuscarTipoMonedaBd call with the
                    ' stored CodTipoBd. The same keys are fetched again below to fill the
                    ' form-level variables rather than being copied from the text boxes.
                    txtSiglasMonedaBase.Text = BuscarTipoMonedaBd("SiglasIsoBase", dt.Rows(0).Item("CodTipoBd"))
                    txtMonedaReferencial.Text = BuscarTipoMonedaBd("CodIsoRef", dt.Rows(0).Item("CodTipoBd"))
                    txtSiglasMonedaReferencial.Text = BuscarTipoMonedaBd("SiglasIsoRef", dt.Rows(0).Item("CodTipoBd"))
                    'Comboboxes
                    cmbOperacion.SelectedValue = BuscarTipoMonedaBd("TipoCalculo", dt.Rows(0).Item("CodTipoBd"))

                    'asignar variable
                    SiglasIsoBase = BuscarTipoMonedaBd("SiglasIsoBase", dt.Rows(0).Item("CodTipoBd"))
                    ' SiglasIsoBase, SiglasIsoRef, CodIsoBase and TipoCalculo hold these values
                    ' outside the controls. The reference ISO code is placed only in its text box.
                    SiglasIsoRef = BuscarTipoMonedaBd("SiglasIsoRef", dt.Rows(0).Item("CodTipoBd"))
                    CodIsoBase = BuscarTipoMonedaBd("CodIsoBase", dt.Rows(0).Item("CodTipoBd"))
                    TipoCalculo = BuscarTipoMonedaBd("TipoCalculo", dt.Rows(0).Item("CodTipoBd"))

                    ' ActCostoCompraRef is compared with the string "1", while the next three
                    ' columns are compared with True.
                    If dt.Rows(0).Item("ActCostoCompraRef") = "1" Then
                        chkCostoCompraRef.Checked = True
                    Else
                        chkCostoCompraRef.Checked = False
                    End If

                    If dt.Rows(0).Item("comprasImportadasLibro") = True Then
                        chkCompraInternacionalLibroIva.Checked = True
                    Else
                        chkCompraInternacionalLibroIva.Checked = False
                    End If

                    If dt.Rows(0).Item("comprasTesoroLibro") = True Then
                        chkComprasTesoroLibroIva.Checked = True
                    Else
                        chkComprasTesoroLibroIva.Checked = False
                    End If

                    If dt.Rows(0).Item("ocultarRef") = True Then
                        ocultarRef = True
                    Else
                        ocultarRef = False
                    End If


                    ' _notificarFactor keeps the notification flag alongside chkNotificarFactor.
                    If dt.Rows(0).Item("notificar_factor") = True Then
                        _notificarFactor = True
                        chkNotificarFactor.Checked = True
                    Else
                        _notificarFactor = False
                        chkNotificarFactor.Checked = False
                    End If

                Else
                    ' No sucursales row means no deposit, so chkDeposito ends unchecked below.
                    BDDepo = "0"
                    BDCodDepo = ""
                End If

                'Buscar deposito

                Dim dtDeposit As DataTable
                dtDeposit = New DataTable

                dtDeposit = New DataTable


                ' Only active deposits of the chosen database are listed, ordered by description.
                ' CodUbic is the bound value that the stored BDCodDepo is matched against.
                dtDeposit = BaseDatos.HacerQuery("Select CodUbic, Descrip FROM SADEPO WHERE Activo='1' ORDER BY Descrip", CadenaConexSucursal)

                cmbDeposito.DataSource = dtDeposit
                cmbDeposito.DisplayMember = "Descrip"
                cmbDeposito.ValueMember = "CodUbic"

                chkDeposito.Enabled = True

                ' With deposit use on, the combo is moved to the stored deposit code. Otherwise it
                ' is set to 0 and the checkbox is cleared.
                If BDDepo = "1" Then
                    chkDeposito.Checked = True
                    cmbDeposito.SelectedValue = BDCodDepo
                Else
                    chkDeposito.Checked = False
                    cmbDeposito.SelectedValue = 0
                End If

                'BUSCAR USER DEPOSITADOR
                Dim dtUsers As DataTable
                dtUsers = New DataTable

                dtUsers = New DataTable
                ' Users are read from SSUSRS of the chosen database, and CodUsua is the value
                ' matched against BDCodUserDepo.
                dtUsers = BaseDatos.HacerQuery("SELECT CodUsua, Descrip FROM SSUSRS ORDER BY Descrip", CadenaConexSucursal)

                cmbUsuarioDepo.DataSource = dtUsers
                cmbUsuarioDepo.DisplayMember = "Descrip"
                cmbUsuarioDepo.ValueMember = "CodUsua"

                chkUsuario.Enabled = True

                If BDCodUserDepo <> "" Then
                    chkUsuario.Checked = True
                    cmbUsuarioDepo.SelectedValue = BDCodUserDepo
                Else
                    chkUsuario.Checked = False
                    cmbUsuarioDepo.SelectedValue = 0
                End If
                ' The version number read here drives the window title and the two thresholds
                ' below.
                versionSaintSuc = BuscarVersionSaintSuc(CadenaConexSucursal)
                Me.Text = "Configurar Conexiones - Versión Saint: " & FormatVersionSaintSuc(versionSaintSuc)

                ' Below 9070300 the product-import option is locked, and UsaProdImp='0' is written
                ' to sucursales. For example, 9070299 disables chkProdImp and clears the stored
                ' flag, while 9070300 enables it and leaves the stored value alone.
                If versionSaintSuc < 9070300 Then
                    chkProdImp.Enabled = False
                    Call BaseDatos.NonQuery("UPDATE sucursales SET UsaProdImp = '0'  WHERE seq='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                Else
                    chkProdImp.Enabled = True
                End If


                ' From 9070500 the hide-reference option appears with the ocultarRef value loaded
                ' earlier. A version such as 9070400 therefore enables chkProdImp but keeps
                ' chkOcultarRef hidden and unchecked.
                If versionSaintSuc >= 9070500 Then
                    chkOcultarRef.Visible = True
                    lblOcultarRef.Visible = True
                    chkOcultarRef.Enabled = True
                    chkOcultarRef.Checked = False
                    chkOcultarRef.Checked = ocultarRef
                Else
                    chkOcultarRef.Visible = False
                    lblOcultarRef.Visible = False
                    chkOcultarRef.Enabled = False
                    chkOcultarRef.Checked = False
                End If


                ' The purchase date range and its query button are unlocked last, only after a
                ' successful test and the loading above.
                dtpFechaDesdeCompra.Enabled = True
                dtpFechaHastaCompra.Enabled = True
                btnConsultarCompras.Enabled = True

            End If
        End If


    End Sub

End Class
