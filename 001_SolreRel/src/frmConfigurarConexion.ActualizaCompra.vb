' Installs or removes a purchase-driven repricing feature on the branch database picked in
' cmbConexiones, switched by chkActualizaCompra. On every change of the checkbox, it makes sure
' the SACOMP_10 table and its ConIva column exist and reinstalls the TGR_DS_SACOMP trigger. That
' trigger turns a purchase's item costs and prices into dollar values using a per-purchase factor,
' and can write them back into SAPROD using the SACONF factor. The checked branch then registers
' the table's fields in SAAGRUPOS, SAACAMPOS, SATABL and SAAOPER and enables the trigger; the
' unchecked branch deletes those rows and disables it. Either way, the chosen state is stored in
' ActCompraChk and in sucursales through CadenaConex.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports Newtonsoft.Json
Imports ClosedXML.Excel

Partial Public Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' CheckedChanged is raised whenever Checked changes, including when code assigns it, so
    ''' setting chkActualizaCompra.Checked programmatically reruns all of the database work below
    ''' against the selected branch.
    ''' </summary>
    Private Sub chkActualizaCompra_CheckedChanged(sender As Object, e As EventArgs) Handles chkActualizaCompra.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        Dim sql As String
        ' With no connection chosen there is nothing to configure, so the wait cursor is put back
        ' before leaving.
        If cmbConexiones.Text = "" Then
            Cursor.Current = Cursors.Default
            Exit Sub
        End If

        ' Called with the selected key before CadenaConexSucursal is tested and then used by every
        ' branch statement below.
        Call ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
        Dim FlagError As Boolean
        ' A True result from ProbarConexion lets the work go on; False shows the error and leaves
        ' before any statement below runs.
        FlagError = BaseDatos.ProbarConexion(CadenaConexSucursal)

        If FlagError Then
        Else
            MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.", "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        Dim FlagOK As Boolean
        ' Creates the per-purchase settings table only when it is absent, so existing rows survive
        ' each toggle. Its primary key of CodSucu, TipoCom, NumeroD and CodProv allows one
        ' settings row per purchase document and supplier. The trigger compares the Actualiza_*
        ' flags with 1, divides purchase amounts by Factor, and uses ConIva to pick the
        ' tax-inclusive price formula.
        sql = "IF OBJECT_ID('dbo.SACOMP_10') IS NULL CREATE TABLE [dbo].[SACOMP_10](	[CodSucu] [varchar](5) NOT NULL,[TipoCom] [varchar](1) NOT NULL,[NumeroD] [varchar](30) NOT NULL,[CodProv] [varchar](30) NOT NULL,[Actualiza_Costos] [smallint] NULL,[Actualiza_Precio1] [smallint] NULL,[Actualiza_Precio2] [smallint] NULL,[Actualiza_Precio3] [smallint] NULL,[Actualiza_PrecioBs] [smallint] NULL,[Factor] [decimal](28,3) default '0' NOT NULL,[ConIva] [smallint] not null default '0', CONSTRAINT [SACOMP_10_IX0] PRIMARY KEY CLUSTERED ([CodSucu]  ASC,[TipoCom]  ASC,[NumeroD]  ASC,[CodProv] ASC)WITH (PAD_INDEX = OFF, STATISTICS_NORECOMPUTE = OFF, IGNORE_DUP_KEY = OFF, ALLOW_ROW_LOCKS = ON, ALLOW_PAGE_LOCKS = ON) ON [PRIMARY]) ON [PRIMARY]"
        FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

        ' Adds ConIva to a SACOMP_10 that lacks it. Where the column already exists, including a
        ' table just created by the statement above, SQL Server rejects the ALTER and the existing
        ' column is left as it is.
        sql = "ALTER TABLE [dbo].[SACOMP_10] ADD ConIva [smallint] not null default '0'"
        FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)


        ' Dropping any trigger of that name first means the definition below is the one installed,
        ' whatever the branch held before.
        sql = "IF exists(SELECT name FROM sysobjects WHERE name='TGR_DS_SACOMP' and type='tr') DROP TRIGGER [dbo].TGR_DS_SACOMP"
        FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

        ' The trigger fires after an insert into SACOMP_10 and reads its settings from INSERTED
        ' into scalar variables, so a multi-row insert acts on one row's values only. It does
        ' nothing unless TipoCom is H or J and Factor is above zero. Each enabled flag divides the
        ' matching SAITEMCOM column of that document (Costo, Precio1, Precio2, Precio3; only rows
        ' above zero) by Factor into SAPROD_10's dollar column, and stamps Dolar with the SACONF
        ' factor of branch 00000. With Actualiza_PrecioBs=1 and that factor above zero, SAPROD's
        ' cost or price is rebuilt by multiplying back.
        Dim triggerInsert As String = "CREATE OR ALTER TRIGGER [dbo].[TGR_DS_SACOMP] 
                    ON [dbo].[SACOMP_10] 
                    WITH ENCRYPTION 
                    AFTER INSERT 
                    AS 
                    BEGIN 
	                    DECLARE @NumeroD AS varchar(20) 
	                    DECLARE @TipoCom AS varchar(1)	
	                    DECLARE @ActCostos AS smallint 	
	                    DECLARE @ActPrecio1 AS smallint 	
	                    DECLARE @ActPrecio2 AS smallint 	
	                    DECLARE @ActPrecio3 AS smallint 	
	                    DECLARE @ActPrecioBs AS smallint 	
	                    DECLARE @Factor AS decimal(28,3) 	
	                    DECLARE @Costo AS decimal(28,3) 	
	                    DECLARE @Precio1 AS decimal(28,3) 	
	                    DECLARE @Precio2 AS decimal(28,3) 	
	                    DECLARE @Precio3 AS decimal(28,3) 	
	                    DECLARE @FactorDia AS decimal(28,3) 	
	                    DECLARE @ConIva AS smallint 	
	
	                    SELECT @TipoCom=[TipoCom],@NumeroD=[NumeroD],@ActCostos=Actualiza_Costos,@ActPrecio1=Actualiza_Precio1,@ActPrecio2=Actualiza_Precio2,@ActPrecio3=Actualiza_Precio3,@ActPrecioBs=Actualiza_PrecioBs,@Factor=Factor,@ConIva=ConIva FROM INSERTED i 	
	                    SET @FactorDia = (select Factor from SACONF where CodSucu='00000') 	
	
	                    IF (@TipoCom='H' OR @TipoCom='J') 	
	                    BEGIN 		
		                    IF (@Factor > 0) AND (@ActCostos=1) 		
		                    BEGIN 			
			                    /*IF (@ConIva=1) 			
			                    BEGIN 				
				                    UPDATE SAPROD_10 SET SAPROD_10.Costodolar = round(((T2.Costo / @Factor)*T2.Iva),2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Costo,CodItem,(CASE WHEN MtoTax=0 THEN 1 ELSE ((((MtoTax*100)/TotalItem)/100) +1) END) AS Iva FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Costo > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem;					
				
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.CostAct = round((T2.Costodolar * @FactorDia)/T2.Iva,2), CostAnt = round((T2.Costodolar * @FactorDia)/T2.Iva,2), CostPro = round((T2.Costodolar * @FactorDia)/T2.Iva,2)	FROM (SELECT SAPROD_10.Costodolar,SAPROD_10.CodProd,(CASE WHEN SAITEMCOM.MtoTax=0 THEN 1 ELSE ((((SAITEMCOM.MtoTax*100)/SAITEMCOM.TotalItem)/100) +1) END) AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Costodolar > 0 ) T2 WHERE SAPROD.CodProd = T2.CodProd; 				
				                    END 			
			                    END 			
			                    ELSE 			
			                    BEGIN*/			
				                    UPDATE SAPROD_10  SET SAPROD_10.Costodolar = round((T2.Costo / @Factor),2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Costo,CodItem FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Costo > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem; 				
				
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.CostAct = round((T2.Costodolar * @FactorDia)/T2.Iva,2), CostAnt = round((T2.Costodolar * @FactorDia)/T2.Iva,2), CostPro = round((T2.Costodolar * @FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.Costodolar,SAPROD_10.CodProd,1 AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Costodolar > 0 ) T2 WHERE SAPROD.CodProd = T2.CodProd;				
				                    END 			
			                    /*END*/ 		
		                    END 		
		                    IF (@Factor > 0) AND (@ActPrecio1=1) 		
		                    BEGIN 			
			                    IF (@ConIva=0) 			
			                    BEGIN 				
				                    UPDATE SAPROD_10  SET SAPROD_10.Pvpdolar1 = round((T2.Precio1 / @Factor),2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Precio1,CodItem FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Precio1 > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem;					
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.Precio1 = round((T2.Pvpdolar1 * @FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.Pvpdolar1,SAPROD_10.CodProd,1 AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Pvpdolar1 > 0 ) T2 WHERE SAPROD.CodProd = T2.CodProd; 				
				                    END 			
			                    END 			
			                    ELSE 			
			                    BEGIN 				
				                    UPDATE SAPROD_10  SET SAPROD_10.Pvpdolar1 = round((T2.Precio1 / @Factor)*T2.Iva,2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Precio1,CodItem,(CASE WHEN MtoTax=0 THEN 1 ELSE ((((MtoTax*100)/TotalItem)/100) +1) END) AS Iva FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Precio1 > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem; 				
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.Precio1 = round((T2.Pvpdolar1 * @FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.Pvpdolar1,SAPROD_10.CodProd,(CASE WHEN SAITEMCOM.MtoTax=0 THEN 1 ELSE ((((SAITEMCOM.MtoTax*100)/SAITEMCOM.TotalItem)/100) +1) END) AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Pvpdolar1 > 0 ) T2	WHERE SAPROD.CodProd = T2.CodProd; 				
				                    END 			
			                    END 		
		                    END 		
		                    IF (@Factor > 0) AND (@ActPrecio2=1) 		
		                    BEGIN 			
			                    IF (@ConIva=0) 			
			                    BEGIN 				
				                    UPDATE SAPROD_10  SET SAPROD_10.Pvpdolar2 = round((T2.Precio2 / @Factor),2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Precio2,CodItem FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Precio2 > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem; 				
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.Precio2 = round((T2.Pvpdolar2 * @FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.Pvpdolar2,SAPROD_10.CodProd,1 AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Pvpdolar2 > 0 ) T2 WHERE SAPROD.CodProd = T2.CodProd; 			
				                    END 			
			                    END 			
			                    ELSE 			
			                    BEGIN 				
				                    UPDATE SAPROD_10  SET SAPROD_10.Pvpdolar2 = round((T2.Precio2 / @Factor)*T2.Iva,2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Precio2,CodItem,(CASE WHEN MtoTax=0 THEN 1 ELSE ((((MtoTax*100)/TotalItem)/100) +1) END) AS Iva FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Precio2 > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem; 				
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.Precio2 = round((T2.Pvpdolar2 * @FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.Pvpdolar2,SAPROD_10.CodProd,(CASE WHEN SAITEMCOM.MtoTax=0 THEN 1 ELSE ((((SAITEMCOM.MtoTax*100)/SAITEMCOM.TotalItem)/100) +1) END) AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Pvpdolar2 > 0 ) T2	WHERE SAPROD.CodProd = T2.CodProd; 				
				                    END			
			                    END 		
		                    END 		
		                    IF (@Factor > 0) AND (@ActPrecio3=1) 		
		                    BEGIN 			
			                    IF (@ConIva=0) 			
			                    BEGIN 				
				                    UPDATE SAPROD_10  SET SAPROD_10.Pvpdolar3 = round((T2.Precio3 / @Factor),2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Precio3,CodItem FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Precio3 > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem; 				
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.Precio3 = round((T2.Pvpdolar3 * @FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.Pvpdolar3,SAPROD_10.CodProd,1 AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Pvpdolar3 > 0 ) T2 WHERE SAPROD.CodProd = T2.CodProd; 				
				                    END 			
			                    END 			
			                    ELSE 			
			                    BEGIN 				
				                    UPDATE SAPROD_10  SET SAPROD_10.Pvpdolar3 = round((T2.Precio3 / @Factor)*T2.Iva,2), SAPROD_10.Dolar = @FactorDia FROM (SELECT Precio3,CodItem,(CASE WHEN MtoTax=0 THEN 1 ELSE ((((MtoTax*100)/TotalItem)/100) +1) END) AS Iva FROM SAITEMCOM WHERE TipoCom=@TipoCom AND NumeroD = @NumeroD And Precio3 > 0 ) T2 WHERE SAPROD_10.CodProd = T2.CodItem;			
				                    IF (@ActPrecioBs=1) AND (@FactorDia > 0) 				
				                    BEGIN 					
					                    UPDATE SAPROD SET SAPROD.Precio3 = round((T2.Pvpdolar3 * @FactorDia)/T2.Iva,2) FROM (SELECT SAPROD_10.Pvpdolar3,SAPROD_10.CodProd,(CASE WHEN SAITEMCOM.MtoTax=0 THEN 1 ELSE ((((SAITEMCOM.MtoTax*100)/SAITEMCOM.TotalItem)/100) +1) END) AS Iva FROM SAPROD_10 INNER JOIN SAITEMCOM ON (SAITEMCOM.CodItem=SAPROD_10.CodProd) WHERE SAITEMCOM.TipoCom=@TipoCom AND SAITEMCOM.NumeroD = @NumeroD And SAPROD_10.Pvpdolar3 > 0 ) T2 WHERE SAPROD.CodProd = T2.CodProd; 				
				                    END 			
			                    END 		
		                    END 	
	                    END 
                    END
                "

        ' Prices depend on ConIva. At 0 the plain quotient is kept; otherwise Iva is
        ' MtoTax/TotalItem+1 (or 1 when MtoTax is 0), the dollar price is multiplied by it and the
        ' SAPROD price is divided by it. Example: Precio1 1160, Factor 40, MtoTax 16 and TotalItem
        ' 100 give Iva 1.16 and Pvpdolar1 round(29*1.16,2)=33.64; with a SACONF factor of 40,
        ' Precio1 becomes round(33.64*40/1.16,2)=1160.00. Costs ignore ConIva and write one value
        ' to CostAct, CostAnt and CostPro. Only SAITEMCOM lines already present when the SACOMP_10
        ' row is inserted are touched.
        FlagOK = BaseDatos.NonQuery(triggerInsert, CadenaConexSucursal)

        ' Install path: register the group, its fields, the table and the operations, record the
        ' state, and enable the trigger only after those rows are in place.
        If chkActualizaCompra.Checked Then

            ' Group number 10 under SACOMP ties these rows together. The unchecked branch deletes
            ' by the same CodTbl and NumGrp, so switching off and on again from a clean state
            ' leaves a single set.
            sql = "INSERT INTO SAAGRUPOS (CodTbl,NumGrp,NombreGrp,AliasGrp,EsTrans,NMeses,NMovim) VALUES ('SACOMP',10,'Actualizar_Divisas','Actualizar Divisas',0,0,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            ' Each NombCpo matches a column of SACOMP_10 created above. Only Factor is marked
            ' Requerido=1, and it carries a different TipoCpo and Longitud from the flag fields.
            sql = "INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SACOMP',10,'Actualiza_Costos','Actualiza Costos $',52,2,0,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SACOMP',10,'Actualiza_Precio1','Actualiza Precio 1 $',52,2,0,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SACOMP',10,'Actualiza_Precio2','Actualiza Precio 2 $',52,2,0,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SACOMP',10,'Actualiza_Precio3','Actualiza Precio 3 $',52,2,0,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SACOMP',10,'Actualiza_PrecioBs','Actualiza Bolivares',52,2,0,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SACOMP',10,'Factor','Factor',106,35,1,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "INSERT INTO SAACAMPOS (CodTbl,NumGrp,NombCpo,AliasCpo,TipoCpo,Longitud,Requerido,CBusqueda) VALUES ('SACOMP',10,'ConIva','Incluir Impuesto',52,2,0,0)"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            ' Links the table name to the alias Compras:Actualizar_Divisas; the unchecked branch
            ' removes it by tablename.
            sql = "INSERT INTO SATABL (tablename,tablealias) VALUES ('SACOMP_10','Compras:Actualizar_Divisas')"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            ' Two SAAOPER rows, operations 340 and 342, are attached to group 10, and the group
            ' delete in the other branch removes both together.
            sql = "INSERT INTO SAAOPER (CodTbl,NumGrp,NroOper,PDtaReq) VALUES ('SACOMP','10','340','0')"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "INSERT INTO SAAOPER (CodTbl,NumGrp,NroOper,PDtaReq) VALUES ('SACOMP','10','342','0')"
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            ' ActCompraChk and the ActCompra column of sucursales both hold the new state, as the
            ' string 1 here and 0 in the other branch.
            ActCompraChk = "1"
            ' This update goes through CadenaConex rather than the branch connection and matches
            ' the row on seq. CInt needs the combo's SelectedValue to convert to an integer.
            sql = "UPDATE sucursales SET ActCompra='" & 1 & "' " & " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' "
            FlagOK = BaseDatos.NonQuery(sql, CadenaConex)

            ' The trigger was recreated above in both branches and may have been disabled by an
            ' earlier uncheck; this makes sure it is active.
            FlagOK = BaseDatos.NonQuery("ENABLE TRIGGER TGR_DS_SACOMP ON SACOMP_10", CadenaConexSucursal)
        Else

            ' Removal path: deletes every registration row for group 10 under SACOMP, while
            ' SACOMP_10 and its data stay in the database.
            sql = "DELETE SAAGRUPOS WHERE CodTbl ='SACOMP' AND NumGrp='10' "
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "DELETE SAACAMPOS WHERE CodTbl ='SACOMP' AND NumGrp='10' "
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "DELETE SATABL WHERE tablename ='SACOMP_10' "
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            sql = "DELETE SAAOPER WHERE CodTbl ='SACOMP' AND NumGrp='10' "
            FlagOK = BaseDatos.NonQuery(sql, CadenaConexSucursal)

            ActCompraChk = "0"
            sql = "UPDATE sucursales SET ActCompra='" & 0 & "' " & " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' "
            FlagOK = BaseDatos.NonQuery(sql, CadenaConex)

            ' The trigger is recreated above in this branch too, so it has to be disabled here to
            ' stop new purchases from repricing products. It stays defined for a later enable.
            FlagOK = BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_SACOMP ON SACOMP_10", CadenaConexSucursal)

        End If

        ' Reached by both branches; the early exit on an empty combo resets the cursor itself.
        Cursor.Current = Cursors.Default
    End Sub

End Class
