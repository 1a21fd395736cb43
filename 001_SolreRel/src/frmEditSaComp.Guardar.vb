' Saves edits to an existing purchase-side document from this form. After a confirmation, one of
' five branches is chosen by the type code in txtTipoDoc, and that branch sends a T-SQL batch that
' renumbers and redates the header row in SACOMP and its item rows in SAITEMCOM inside one
' transaction. The batch finds each document by its old number, the provider code and a one-letter
' type, and for two of the types it also repoints linked rows of the other type. When the update
' reports no error, audit rows go to DsAuditoria, listing each field whose box differs from a
' companion box ending in O that holds the loaded value. Afterwards the document list for the
' provider selected in dgProveedor is reloaded, and text-box values are embedded in every SQL
' string through SqlTexto.
Partial Public Class frmEditSaComp
    Inherits Form



    ''' <summary>
    ''' Handles the save button in a fixed order: check the type, confirm, run at most one type
    ''' branch, write the audit rows and report, then reload the grid. It returns nothing. The user
    ''' sees the outcome only through the message boxes and the refreshed document list.
    ''' </summary>
    Private Sub btnGuardar_Click(sender As Object, e As EventArgs) Handles btnGuardar.Click

        ' An empty type code ends the handler before any prompt, because without it no branch
        ' below could pick a type letter for the batch.
        If Me.txtTipoDoc.Text = "" Then Exit Sub

        ' Holds the flag returned by BaseDatos.NonQuery, and the code reads False as success. It
        ' starts as False, so if txtTipoDoc matches none of the five codes, no batch runs. The
        ' common block below then still writes an audit row and shows the success message with an
        ' empty type name.
        Dim nErrores As Boolean = False
        ' Qry is reused for whichever branch's batch runs. TipoDoc receives the readable type name
        ' shown in both result messages and inside the detailed audit text.
        Dim Qry, TipoDoc As String

        TipoDoc = ""

        ' errorQuery is a member reset here before any batch runs. Nothing later in this method
        ' reads it.
        errorQuery = ""
        ' The prompt shows the new number from txtNroDoc, not the stored number in txtNroDocAct
        ' that the batch searches by. Answering No skips everything, including the cursor change
        ' and the list reload.
        If MessageBox.Show("Esta Seguro de guardar los cambios del documento " & Me.txtTipoDoc.Text & " " & Me.txtNroDoc.Text & " ? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' The wait cursor stays on through the batch, both audit inserts and the grid reload.
            ' It is set back only at the end of the Yes branch.
            Cursor.Current = Cursors.WaitCursor
            ' The five type checks are separate If blocks rather than ElseIf. Each one compares
            ' the same text with a different literal, so at most one of them runs. The mapping to
            ' @TipoCom is O/C to L, N/E to J, DEV N/E to K, COTZ to S and ESP to M.
            If Me.txtTipoDoc.Text = "O/C" Then

                ' Set before the batch runs, so both the success and the error message name the
                ' type.
                TipoDoc = "Orden de Compra"

                ' The batch runs as one named transaction. @@ERROR resets after every statement,
                ' so it is added into @NUMERRORS right after each UPDATE. Any nonzero total rolls
                ' back all of them, so the header, the linked documents and the items change
                ' together or not at all. SERIALIZABLE keeps the matched rows and key ranges
                ' locked until commit or rollback, so no other session can insert or change a row
                ' with the same key in between. Dates are passed as yyyyMMdd HH:mm:ss text, and
                ' SET DATEFORMAT YMD keeps them read year, month, day. SET into a VARCHAR(n)
                ' variable cuts longer text without raising an error, so a number over 20
                ' characters is stored shortened and @NUMERRORS stays 0. Empty note variables
                ' leave Notas1 to Notas10 as stored. A document is located by NumeroD plus
                ' CodProv plus TipoCom. Both the header UPDATE and the SAITEMCOM UPDATE match on
                ' the old number @NumDocA, so item rows follow their header to the new number.
                Qry = "SET DATEFORMAT YMD
                        SET TRANSACTION ISOLATION LEVEL SERIALIZABLE
                            BEGIN TRANSACTION OPERACIONCOM
                                DECLARE @NUMERRORS INT
                                SET @NUMERRORS=0
                                DECLARE @FechaE   VARCHAR(20)
                                DECLARE @FechaV   VARCHAR(20)
                                DECLARE @Document VARCHAR(40)
                                DECLARE @NumDocN  VARCHAR(20)
                                DECLARE @NroCtrol VARCHAR(20)
                                DECLARE @OrdenC   VARCHAR(20)
                                DECLARE @CodOper  VARCHAR(10)
                                DECLARE @CodUsua  VARCHAR(10)
                                DECLARE @TipoCom  VARCHAR(2)
                                DECLARE @CodProv  varchar(15)
                                DECLARE @NumDocA  varchar(20)
                                DECLARE @Notas1 nvarchar(4000),@Notas2 nvarchar(4000),@Notas3 nvarchar(4000),@Notas4 nvarchar(4000),@Notas5 nvarchar(4000),@Notas6 nvarchar(4000),@Notas7 nvarchar(4000),@Notas8 nvarchar(4000),@Notas9 nvarchar(4000),@Notas10 nvarchar(4000)
                                
                                SET @CodProv    =   '" & SqlTexto(txtCodProv.Text) & "'
                                SET @NumDocA    =   '" & SqlTexto(Me.txtNroDocAct.Text) & "'
                                SET @TipoCom    =   'L'
                                SET @Notas1     =   ''
                                SET @Notas2     =   ''
                                SET @Notas3     =   ''
                                SET @Notas4     =   ''
                                SET @Notas5     =   ''
                                SET @Notas6     =   ''
                                SET @Notas7     =   ''
                                SET @Notas8     =   ''
                                SET @Notas9     =   ''
                                SET @Notas10    =   ''
                                
                                SET @FechaE     =   '" & dtpFechaDoc.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @FechaV     =   '" & dtpFechaPosteo.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @Document   =   '" & SqlTexto(txtDescripcion.Text) & "'
                                SET @NumDocN    =   '" & SqlTexto(txtNroDoc.Text) & "'  
                                SET @NroCtrol   =   '" & SqlTexto(txtNroControl.Text) & "' 
                                SET @OrdenC     =   '" & SqlTexto(txtOrdenCompra.Text) & "' 
                                SET @CodOper    =   '" & SqlTexto(txtCodOper.Text) & "' 
                                SET @CodUsua    =   '" & SqlTexto(txtCodUsua.Text) & "' 

                                IF @TipoCom='J'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='K'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                IF @TipoCom='K'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='J'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                UPDATE SACOMP SET 
                                            NumeroD=@NumDocN, NroCtrol=@NroCtrol, FechaE=@FechaE, FechaV=@FechaV, 
                                            CodOper=@CodOper, CodUsua=@CodUsua, OrdenC=@OrdenC,
                                            Notas1=ISNULL(NULLIF(@Notas1,''),Notas1),Notas2=ISNULL(NULLIF(@Notas2,''),Notas2),Notas3=ISNULL(NULLIF(@Notas3,''),Notas3),Notas4=ISNULL(NULLIF(@Notas4,''),Notas4),Notas5=ISNULL(NULLIF(@Notas5,''),Notas5),Notas6=ISNULL(NULLIF(@Notas6,''),Notas6),Notas7=ISNULL(NULLIF(@Notas7,''),Notas7),Notas8=ISNULL(NULLIF(@Notas8,''),Notas8),Notas9=ISNULL(NULLIF(@Notas9,''),Notas9),Notas10=ISNULL(NULLIF(@Notas10,''),Notas10)
                                    WHERE NumeroD=@NumDocA AND CodProv=@CodProv AND TipoCom=@TipoCom
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                UPDATE SAITEMCOM SET 
                                            NumeroD=@NumDocN, FechaE=@FechaE, FechaV=@FechaV 
                                    WHERE NumeroD=@NumDocA AND TipoCom=@TipoCom AND CodProv=@CodProv;
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR
                        IF @NUMERRORS>0
                            ROLLBACK TRANSACTION OPERACIONCOM;
                        ELSE
                            COMMIT TRANSACTION OPERACIONCOM;
                    "
                ' For this type @TipoCom is L, so neither IF block in the batch fires and only the
                ' header and its items are renumbered. The batch commits or rolls back on the
                ' server by itself. The client sees only the Boolean that NonQuery returns.
                nErrores = BaseDatos.NonQuery(Qry, CadenaConexSucursal)


                ' An O/C save that reports no error writes this short audit row first, and then
                ' the detailed one in the common block further down. Each successful O/C edit
                ' therefore leaves two DsAuditoria rows.
                If nErrores = False Then
                    ' The module label here, TOOLS COMPRAS DOC, differs from the common block's
                    ' label, so the two rows can be told apart. FechaDoc goes in as dd/MM/yyyy
                    ' text, a different layout from the yyyyMMdd text used inside the batch. Caso
                    ' and NroDocument carry the old number, and NroDocAfect carries the new one.
                    Dim qrya As String = "Insert Into DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) Values('" & SqlTexto(CodUsuaLogin) & "','" & SqlTexto(strHost) & "', GETDATE(),'Se modifico documento: O/C " & SqlTexto(txtNroDocAct.Text) & " ','" & SqlTexto(txtNroDocAct.Text) & "','" & SqlTexto(txtNroDoc.Text) & "','" & dtpFechaDoc.Value.ToString("dd/MM/yyyy HH:mm:ss") & "','TOOLS COMPRAS DOC','" & SqlTexto(cmbEmpresa.Text) & "')"
                    ' The result of this insert is discarded, so a failed audit write changes
                    ' neither nErrores nor the message the user sees.
                    BaseDatos.NonQuery(qrya, CadenaConexSucursal)
                End If

            End If

            ' N/E documents are stored under type letter J.
            If txtTipoDoc.Text = "N/E" Then

                ' Readable name used in the messages and in the detailed audit text.
                TipoDoc = "Nota de Entrega"

                ' With @TipoCom J, the first IF block runs. It looks for K rows, the type the DEV
                ' N/E branch edits, for the same provider whose NumeroN held this document's old
                ' number, and gives them the new number in the same transaction. Those links then
                ' keep pointing at this document after the rename. Example: renaming J document
                ' 100 to 105 moves NumeroN from 100 to 105 on that provider's K rows, and a
                ' failure in any later UPDATE rolls that back too.
                Qry = "SET DATEFORMAT YMD
                        SET TRANSACTION ISOLATION LEVEL SERIALIZABLE
                            BEGIN TRANSACTION OPERACIONCOM
                                DECLARE @NUMERRORS INT
                                SET @NUMERRORS=0
                                DECLARE @FechaE   VARCHAR(20)
                                DECLARE @FechaV   VARCHAR(20)
                                DECLARE @Document VARCHAR(40)
                                DECLARE @NumDocN  VARCHAR(20)
                                DECLARE @NroCtrol VARCHAR(20)
                                DECLARE @OrdenC   VARCHAR(20)
                                DECLARE @CodOper  VARCHAR(10)
                                DECLARE @CodUsua  VARCHAR(10)
                                DECLARE @TipoCom  VARCHAR(2)
                                DECLARE @CodProv  varchar(15)
                                DECLARE @NumDocA  varchar(20)
                                DECLARE @Notas1 nvarchar(4000),@Notas2 nvarchar(4000),@Notas3 nvarchar(4000),@Notas4 nvarchar(4000),@Notas5 nvarchar(4000),@Notas6 nvarchar(4000),@Notas7 nvarchar(4000),@Notas8 nvarchar(4000),@Notas9 nvarchar(4000),@Notas10 nvarchar(4000)
                                
                                SET @CodProv    =   '" & SqlTexto(txtCodProv.Text) & "'
                                SET @NumDocA    =   '" & SqlTexto(Me.txtNroDocAct.Text) & "'
                                SET @TipoCom    =   'J'
                                SET @Notas1     =   ''
                                SET @Notas2     =   ''
                                SET @Notas3     =   ''
                                SET @Notas4     =   ''
                                SET @Notas5     =   ''
                                SET @Notas6     =   ''
                                SET @Notas7     =   ''
                                SET @Notas8     =   ''
                                SET @Notas9     =   ''
                                SET @Notas10    =   ''
                                
                                SET @FechaE     =   '" & Me.dtpFechaDoc.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @FechaV     =   '" & Me.dtpFechaPosteo.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @Document   =   '" & SqlTexto(Me.txtDescripcion.Text) & "'
                                SET @NumDocN    =   '" & SqlTexto(Me.txtNroDoc.Text) & "'  
                                SET @NroCtrol   =   '" & SqlTexto(Me.txtNroControl.Text) & "' 
                                SET @OrdenC     =   '" & SqlTexto(Me.txtOrdenCompra.Text) & "' 
                                SET @CodOper    =   '" & SqlTexto(Me.txtCodOper.Text) & "' 
                                SET @CodUsua    =   '" & SqlTexto(Me.txtCodUsua.Text) & "' 

                                IF @TipoCom='J'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='K'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                IF @TipoCom='K'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='J'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                UPDATE SACOMP SET 
                                            NumeroD=@NumDocN, NroCtrol=@NroCtrol, FechaE=@FechaE, FechaV=@FechaV, 
                                            CodOper=@CodOper, CodUsua=@CodUsua, OrdenC=@OrdenC,
                                            Notas1=ISNULL(NULLIF(@Notas1,''),Notas1),Notas2=ISNULL(NULLIF(@Notas2,''),Notas2),Notas3=ISNULL(NULLIF(@Notas3,''),Notas3),Notas4=ISNULL(NULLIF(@Notas4,''),Notas4),Notas5=ISNULL(NULLIF(@Notas5,''),Notas5),Notas6=ISNULL(NULLIF(@Notas6,''),Notas6),Notas7=ISNULL(NULLIF(@Notas7,''),Notas7),Notas8=ISNULL(NULLIF(@Notas8,''),Notas8),Notas9=ISNULL(NULLIF(@Notas9,''),Notas9),Notas10=ISNULL(NULLIF(@Notas10,''),Notas10)
                                    WHERE NumeroD=@NumDocA AND CodProv=@CodProv AND TipoCom=@TipoCom
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                UPDATE SAITEMCOM SET 
                                            NumeroD=@NumDocN, FechaE=@FechaE, FechaV=@FechaV 
                                    WHERE NumeroD=@NumDocA AND TipoCom=@TipoCom AND CodProv=@CodProv;
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR
                        IF @NUMERRORS>0
                            ROLLBACK TRANSACTION OPERACIONCOM;
                        ELSE
                            COMMIT TRANSACTION OPERACIONCOM;
                    "
                ' Same flag convention as the O/C branch: False is treated as success.
                nErrores = BaseDatos.NonQuery(Qry, CadenaConexSucursal)


                ' Like O/C, a successful N/E save writes this short row plus the detailed one
                ' below, two audit rows in all.
                If nErrores = False Then
                    ' Differs from the O/C insert only in the N/E label inside Caso. The module
                    ' label and the date layout are the same.
                    Dim qrya As String = "Insert Into DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) Values('" & SqlTexto(CodUsuaLogin) & "','" & SqlTexto(strHost) & "', GETDATE(),'Se modifico documento: N/E " & SqlTexto(txtNroDocAct.Text) & " ','" & SqlTexto(txtNroDocAct.Text) & "','" & SqlTexto(txtNroDoc.Text) & "','" & dtpFechaDoc.Value.ToString("dd/MM/yyyy HH:mm:ss") & "','TOOLS COMPRAS DOC','" & SqlTexto(cmbEmpresa.Text) & "')"
                    BaseDatos.NonQuery(qrya, CadenaConexSucursal)
                End If
            End If


            ' DEV N/E documents are stored under type letter K.
            If Me.txtTipoDoc.Text = "DEV N/E" Then

                TipoDoc = "Devolución Nota de Entrega"

                ' With @TipoCom K, the second IF block runs, mirroring the N/E case. J rows of the
                ' same provider whose NumeroN equals this document's old number are moved to its
                ' new number before the header is renamed. Example: renaming K document 7 to 8
                ' changes NumeroN from 7 to 8 on those J rows, all inside the one transaction.
                Qry = "SET DATEFORMAT YMD
                        SET TRANSACTION ISOLATION LEVEL SERIALIZABLE
                            BEGIN TRANSACTION OPERACIONCOM
                                DECLARE @NUMERRORS INT
                                SET @NUMERRORS=0
                                DECLARE @FechaE   VARCHAR(20)
                                DECLARE @FechaV   VARCHAR(20)
                                DECLARE @Document VARCHAR(40)
                                DECLARE @NumDocN  VARCHAR(20)
                                DECLARE @NroCtrol VARCHAR(20)
                                DECLARE @OrdenC   VARCHAR(20)
                                DECLARE @CodOper  VARCHAR(10)
                                DECLARE @CodUsua  VARCHAR(10)
                                DECLARE @TipoCom  VARCHAR(2)
                                DECLARE @CodProv  varchar(15)
                                DECLARE @NumDocA  varchar(20)
                                DECLARE @Notas1 nvarchar(4000),@Notas2 nvarchar(4000),@Notas3 nvarchar(4000),@Notas4 nvarchar(4000),@Notas5 nvarchar(4000),@Notas6 nvarchar(4000),@Notas7 nvarchar(4000),@Notas8 nvarchar(4000),@Notas9 nvarchar(4000),@Notas10 nvarchar(4000)
                                
                                SET @CodProv    =   '" & SqlTexto(txtCodProv.Text) & "'
                                SET @NumDocA    =   '" & SqlTexto(Me.txtNroDocAct.Text) & "'
                                SET @TipoCom    =   'K'
                                SET @Notas1     =   ''
                                SET @Notas2     =   ''
                                SET @Notas3     =   ''
                                SET @Notas4     =   ''
                                SET @Notas5     =   ''
                                SET @Notas6     =   ''
                                SET @Notas7     =   ''
                                SET @Notas8     =   ''
                                SET @Notas9     =   ''
                                SET @Notas10    =   ''
                                
                                SET @FechaE     =   '" & Me.dtpFechaDoc.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @FechaV     =   '" & Me.dtpFechaPosteo.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @Document   =   '" & SqlTexto(Me.txtDescripcion.Text) & "'
                                SET @NumDocN    =   '" & SqlTexto(Me.txtNroDoc.Text) & "'  
                                SET @NroCtrol   =   '" & SqlTexto(Me.txtNroControl.Text) & "' 
                                SET @OrdenC     =   '" & SqlTexto(Me.txtOrdenCompra.Text) & "' 
                                SET @CodOper    =   '" & SqlTexto(Me.txtCodOper.Text) & "' 
                                SET @CodUsua    =   '" & SqlTexto(Me.txtCodUsua.Text) & "' 

                                IF @TipoCom='J'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='K'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                IF @TipoCom='K'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='J'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                UPDATE SACOMP SET 
                                            NumeroD=@NumDocN, NroCtrol=@NroCtrol, FechaE=@FechaE, FechaV=@FechaV, 
                                            CodOper=@CodOper, CodUsua=@CodUsua, OrdenC=@OrdenC,
                                            Notas1=ISNULL(NULLIF(@Notas1,''),Notas1),Notas2=ISNULL(NULLIF(@Notas2,''),Notas2),Notas3=ISNULL(NULLIF(@Notas3,''),Notas3),Notas4=ISNULL(NULLIF(@Notas4,''),Notas4),Notas5=ISNULL(NULLIF(@Notas5,''),Notas5),Notas6=ISNULL(NULLIF(@Notas6,''),Notas6),Notas7=ISNULL(NULLIF(@Notas7,''),Notas7),Notas8=ISNULL(NULLIF(@Notas8,''),Notas8),Notas9=ISNULL(NULLIF(@Notas9,''),Notas9),Notas10=ISNULL(NULLIF(@Notas10,''),Notas10)
                                    WHERE NumeroD=@NumDocA AND CodProv=@CodProv AND TipoCom=@TipoCom
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                UPDATE SAITEMCOM SET 
                                            NumeroD=@NumDocN, FechaE=@FechaE, FechaV=@FechaV 
                                    WHERE NumeroD=@NumDocA AND TipoCom=@TipoCom AND CodProv=@CodProv;
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR
                        IF @NUMERRORS>0
                            ROLLBACK TRANSACTION OPERACIONCOM;
                        ELSE
                            COMMIT TRANSACTION OPERACIONCOM;
                    "
                ' No short audit row follows for this type. A successful DEV N/E, COTZ or ESP save
                ' leaves only the detailed row from the common block.
                nErrores = BaseDatos.NonQuery(Qry, CadenaConexSucursal)

            End If


            ' COTZ maps to S. Neither IF block in the batch matches S, so only the header and its
            ' items change.
            If Me.txtTipoDoc.Text = "COTZ" Then

                TipoDoc = "Cotización"

                Qry = "SET DATEFORMAT YMD
                        SET TRANSACTION ISOLATION LEVEL SERIALIZABLE
                            BEGIN TRANSACTION OPERACIONCOM
                                DECLARE @NUMERRORS INT
                                SET @NUMERRORS=0
                                DECLARE @FechaE   VARCHAR(20)
                                DECLARE @FechaV   VARCHAR(20)
                                DECLARE @Document VARCHAR(40)
                                DECLARE @NumDocN  VARCHAR(20)
                                DECLARE @NroCtrol VARCHAR(20)
                                DECLARE @OrdenC   VARCHAR(20)
                                DECLARE @CodOper  VARCHAR(10)
                                DECLARE @CodUsua  VARCHAR(10)
                                DECLARE @TipoCom  VARCHAR(2)
                                DECLARE @CodProv  varchar(15)
                                DECLARE @NumDocA  varchar(20)
                                DECLARE @Notas1 nvarchar(4000),@Notas2 nvarchar(4000),@Notas3 nvarchar(4000),@Notas4 nvarchar(4000),@Notas5 nvarchar(4000),@Notas6 nvarchar(4000),@Notas7 nvarchar(4000),@Notas8 nvarchar(4000),@Notas9 nvarchar(4000),@Notas10 nvarchar(4000)
                                
                                SET @CodProv    =   '" & SqlTexto(txtCodProv.Text) & "'
                                SET @NumDocA    =   '" & SqlTexto(Me.txtNroDocAct.Text) & "'
                                SET @TipoCom    =   'S'
                                SET @Notas1     =   ''
                                SET @Notas2     =   ''
                                SET @Notas3     =   ''
                                SET @Notas4     =   ''
                                SET @Notas5     =   ''
                                SET @Notas6     =   ''
                                SET @Notas7     =   ''
                                SET @Notas8     =   ''
                                SET @Notas9     =   ''
                                SET @Notas10    =   ''
                                
                                SET @FechaE     =   '" & Me.dtpFechaDoc.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @FechaV     =   '" & Me.dtpFechaPosteo.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @Document   =   '" & SqlTexto(Me.txtDescripcion.Text) & "'
                                SET @NumDocN    =   '" & SqlTexto(Me.txtNroDoc.Text) & "'  
                                SET @NroCtrol   =   '" & SqlTexto(Me.txtNroControl.Text) & "' 
                                SET @OrdenC     =   '" & SqlTexto(Me.txtOrdenCompra.Text) & "' 
                                SET @CodOper    =   '" & SqlTexto(Me.txtCodOper.Text) & "' 
                                SET @CodUsua    =   '" & SqlTexto(Me.txtCodUsua.Text) & "' 

                                IF @TipoCom='J'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='K'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                IF @TipoCom='K'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='J'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                UPDATE SACOMP SET 
                                            NumeroD=@NumDocN, NroCtrol=@NroCtrol, FechaE=@FechaE, FechaV=@FechaV, 
                                            CodOper=@CodOper, CodUsua=@CodUsua, OrdenC=@OrdenC,
                                            Notas1=ISNULL(NULLIF(@Notas1,''),Notas1),Notas2=ISNULL(NULLIF(@Notas2,''),Notas2),Notas3=ISNULL(NULLIF(@Notas3,''),Notas3),Notas4=ISNULL(NULLIF(@Notas4,''),Notas4),Notas5=ISNULL(NULLIF(@Notas5,''),Notas5),Notas6=ISNULL(NULLIF(@Notas6,''),Notas6),Notas7=ISNULL(NULLIF(@Notas7,''),Notas7),Notas8=ISNULL(NULLIF(@Notas8,''),Notas8),Notas9=ISNULL(NULLIF(@Notas9,''),Notas9),Notas10=ISNULL(NULLIF(@Notas10,''),Notas10)
                                    WHERE NumeroD=@NumDocA AND CodProv=@CodProv AND TipoCom=@TipoCom
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                UPDATE SAITEMCOM SET 
                                            NumeroD=@NumDocN, FechaE=@FechaE, FechaV=@FechaV 
                                    WHERE NumeroD=@NumDocA AND TipoCom=@TipoCom AND CodProv=@CodProv;
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR
                        IF @NUMERRORS>0
                            ROLLBACK TRANSACTION OPERACIONCOM;
                        ELSE
                            COMMIT TRANSACTION OPERACIONCOM;
                    "
                ' The flag is read by the common block below, exactly as for the other types.
                nErrores = BaseDatos.NonQuery(Qry, CadenaConexSucursal)


            End If


            ' ESP maps to M. As with S and L, no linked rows of another type are touched.
            If Me.txtTipoDoc.Text = "ESP" Then

                TipoDoc = "Documento en Espera"
                ' This SQL text matches the other four batches except for the @TipoCom letter. Any
                ' change to the statements must be repeated in all five copies, or one type will
                ' be saved differently from the rest.
                Qry = "SET DATEFORMAT YMD
                        SET TRANSACTION ISOLATION LEVEL SERIALIZABLE
                            BEGIN TRANSACTION OPERACIONCOM
                                DECLARE @NUMERRORS INT
                                SET @NUMERRORS=0
                                DECLARE @FechaE   VARCHAR(20)
                                DECLARE @FechaV   VARCHAR(20)
                                DECLARE @Document VARCHAR(40)
                                DECLARE @NumDocN  VARCHAR(20)
                                DECLARE @NroCtrol VARCHAR(20)
                                DECLARE @OrdenC   VARCHAR(20)
                                DECLARE @CodOper  VARCHAR(10)
                                DECLARE @CodUsua  VARCHAR(10)
                                DECLARE @TipoCom  VARCHAR(2)
                                DECLARE @CodProv  varchar(15)
                                DECLARE @NumDocA  varchar(20)
                                DECLARE @Notas1 nvarchar(4000),@Notas2 nvarchar(4000),@Notas3 nvarchar(4000),@Notas4 nvarchar(4000),@Notas5 nvarchar(4000),@Notas6 nvarchar(4000),@Notas7 nvarchar(4000),@Notas8 nvarchar(4000),@Notas9 nvarchar(4000),@Notas10 nvarchar(4000)
                                
                                SET @CodProv    =   '" & SqlTexto(txtCodProv.Text) & "'
                                SET @NumDocA    =   '" & SqlTexto(Me.txtNroDocAct.Text) & "'
                                SET @TipoCom    =   'M'
                                SET @Notas1     =   ''
                                SET @Notas2     =   ''
                                SET @Notas3     =   ''
                                SET @Notas4     =   ''
                                SET @Notas5     =   ''
                                SET @Notas6     =   ''
                                SET @Notas7     =   ''
                                SET @Notas8     =   ''
                                SET @Notas9     =   ''
                                SET @Notas10    =   ''
                                
                                SET @FechaE     =   '" & Me.dtpFechaDoc.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @FechaV     =   '" & Me.dtpFechaPosteo.Value.ToString("yyyyMMdd HH:mm:ss") & "'
                                SET @Document   =   '" & SqlTexto(Me.txtDescripcion.Text) & "'
                                SET @NumDocN    =   '" & SqlTexto(Me.txtNroDoc.Text) & "'  
                                SET @NroCtrol   =   '" & SqlTexto(Me.txtNroControl.Text) & "' 
                                SET @OrdenC     =   '" & SqlTexto(Me.txtOrdenCompra.Text) & "' 
                                SET @CodOper    =   '" & SqlTexto(Me.txtCodOper.Text) & "' 
                                SET @CodUsua    =   '" & SqlTexto(Me.txtCodUsua.Text) & "' 

                                IF @TipoCom='J'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='K'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                IF @TipoCom='K'
                                    BEGIN
                                        UPDATE SACOMP SET NumeroN=@NumDocN WHERE NumeroN=@NumDocA AND CodProv=@CodProv AND TipoCom='J'
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                    END;
                                UPDATE SACOMP SET 
                                            NumeroD=@NumDocN, NroCtrol=@NroCtrol, FechaE=@FechaE, FechaV=@FechaV, 
                                            CodOper=@CodOper, CodUsua=@CodUsua, OrdenC=@OrdenC,
                                            Notas1=ISNULL(NULLIF(@Notas1,''),Notas1),Notas2=ISNULL(NULLIF(@Notas2,''),Notas2),Notas3=ISNULL(NULLIF(@Notas3,''),Notas3),Notas4=ISNULL(NULLIF(@Notas4,''),Notas4),Notas5=ISNULL(NULLIF(@Notas5,''),Notas5),Notas6=ISNULL(NULLIF(@Notas6,''),Notas6),Notas7=ISNULL(NULLIF(@Notas7,''),Notas7),Notas8=ISNULL(NULLIF(@Notas8,''),Notas8),Notas9=ISNULL(NULLIF(@Notas9,''),Notas9),Notas10=ISNULL(NULLIF(@Notas10,''),Notas10)
                                    WHERE NumeroD=@NumDocA AND CodProv=@CodProv AND TipoCom=@TipoCom
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR                 
                                UPDATE SAITEMCOM SET 
                                            NumeroD=@NumDocN, FechaE=@FechaE, FechaV=@FechaV 
                                    WHERE NumeroD=@NumDocA AND TipoCom=@TipoCom AND CodProv=@CodProv;
                                            SET @NUMERRORS=@NUMERRORS+@@ERROR
                        IF @NUMERRORS>0
                            ROLLBACK TRANSACTION OPERACIONCOM;
                        ELSE
                            COMMIT TRANSACTION OPERACIONCOM;
                    "
                ' This is the last branch that can set the flag. The common block below acts on
                ' whatever value it now holds.
                nErrores = BaseDatos.NonQuery(Qry, CadenaConexSucursal)

            End If


            ' Runs when the flag is False, whichever branch ran or none. It builds a readable
            ' change list, writes one detailed audit row and reports success.
            If nErrores = False Then
                ' qrya first collects the change list, one line per field whose current box
                ' differs from its companion O box holding the loaded value. Unchanged fields add
                ' nothing. The two date pickers are not compared, so an edit that only moves the
                ' dates leaves the list empty.
                Dim qrya As String = ""
                If Me.txtDescripcion.Text <> txtDescripcionO.Text Then
                    qrya += "Descripcion Ant: " & txtDescripcionO.Text & "-> Nuevo: " & txtDescripcion.Text & " " & vbNewLine
                End If
                If Me.txtNroDoc.Text <> txtNroDocO.Text Then
                    ' Example: with txtNroDocO A100 and txtNroDoc A101, this appends "Nro. Doc
                    ' Ant: A100-> Nuevo: A101 " followed by a line break.
                    qrya += "Nro. Doc Ant: " & txtNroDocO.Text & "-> Nuevo: " & txtNroDoc.Text & " " & vbNewLine
                End If
                If Me.txtNroControl.Text <> txtNroControlO.Text Then
                    qrya += "Nro. Control Ant: " & txtNroControlO.Text & "-> Nuevo: " & txtNroControl.Text & " " & vbNewLine
                End If
                If Me.txtOrdenCompra.Text <> txtOrdenCompraO.Text Then
                    qrya += "Orden Compra Ant: " & txtOrdenCompraO.Text & "-> Nuevo: " & txtOrdenCompra.Text & " " & vbNewLine
                End If
                If Me.txtCodOper.Text <> txtCodOperO.Text Then
                    qrya += "Operación Ant: " & txtCodOperO.Text & "-> Nuevo: " & txtCodOper.Text & " " & vbNewLine
                End If
                If Me.txtCodUsua.Text <> txtCodUsuaO.Text Then
                    ' The user field is the last entry and adds no line break, so the list never
                    ' ends with a trailing newline when this field changed.
                    qrya += "Usuario Ant: " & txtCodUsuaO.Text & "-> Nuevo: " & txtCodUsua.Text
                End If
                ' VB evaluates the whole right side first, so SqlTexto(qrya) still reads the
                ' change list before qrya is overwritten with the INSERT text. The line break
                ' inside the literal, after the old number, puts the change list on its own lines
                ' within Caso. TipoDoc is added without SqlTexto, since it only ever holds one of
                ' the five fixed names set above or an empty string.
                qrya = "Insert Into DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) 
                                          Values 
                                         ( '" & SqlTexto(CodUsuaLogin) & "',
                                          '" & SqlTexto(strHost) & "', 
                                          GETDATE(),
                                          'Se modifico documento: " & TipoDoc & " Nro.: " & SqlTexto(txtNroDocAct.Text) & "
" & SqlTexto(qrya) & " ',
                                          '" & SqlTexto(txtNroDocAct.Text) & "',
                                          '" & SqlTexto(txtNroDoc.Text) & "',
                                          '" & dtpFechaDoc.Value.ToString("dd/MM/yyyy HH:mm:ss") & "'
                                          ,'TOOLS / COMPRAS / DOCUMENTOS',
                                          '" & SqlTexto(cmbEmpresa.Text) & "' 
                                        ) "
                ' The insert's result is discarded. The success message below appears even if this
                ' audit write fails.
                BaseDatos.NonQuery(qrya, CadenaConexSucursal)



                ' Reached only when the update flag is False. The audit rows have already been
                ' sent at this point.
                MessageBox.Show("Documento " & TipoDoc & " actualizado con exito", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                ' On the error path no audit row is written. The grid reload below still runs.
                MessageBox.Show("Error al actualizar el documento " & TipoDoc, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

            ' After either outcome, documents are reloaded for the grid's current row, so the list
            ' reflects what is now stored rather than the edited boxes.
            Dim regCotiza As Integer = 0

            If Me.dgProveedor.CurrentRow Is Nothing = False Then
                regCotiza = Me.dgProveedor.CurrentRow.Index
                ' The value in cell 0 of the current row is what cargarDocumentos receives. In VB,
                ' a Nothing string compares equal to "", so an empty cell skips the reload as
                ' well.
                Dim nombreprov As String = dgProveedor.Rows(regCotiza).Cells(0).Value
                If nombreprov <> "" Then

                    cargarDocumentos(nombreprov)
                End If
            End If
            ' Restores the normal cursor set at the start of the Yes branch.
            Cursor.Current = Cursors.Default
        End If
    End Sub

    ''' <summary>
    ''' Doubles each single quote so a value can sit inside a T-SQL '...' literal. For example, D'01
    ''' becomes D''01, which the server reads back as D'01. It changes nothing else, and the dates
    ''' in this form are formatted straight into the SQL without passing through it.
    ''' </summary>
    Private Function SqlTexto(valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

End Class
