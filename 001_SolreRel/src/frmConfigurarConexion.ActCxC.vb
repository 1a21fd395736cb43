' Configures, for the company database chosen in cmbConexiones, SQL Server triggers that post
' receivables from credit invoices and force a currency flag on customers and suppliers. Each
' choice is also stored as a flag in the sucursales table. Every handler follows the same path:
' skip when no connection is chosen, call ConfiguracionEmpresasBD with the selected value, test
' CadenaConexSucursal, then run statements through BaseDatos.NonQuery. Trigger definitions and
' data changes go over CadenaConexSucursal, while flags go to the sucursales row whose seq matches
' the selected value over CadenaConex. The IVA radio handlers rebuild the invoice trigger that
' chkActCxC manages, choosing whether the posted amount includes tax, and keep their choice in
' ActNeIvaChk as "1" or "0".
Partial Public Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds both receivable triggers on the branch database on every toggle, then switches them
    ''' and the IVA radios to match the check state. The trigger statements run before the state is
    ''' read, so turning the option off still leaves fresh trigger definitions in place, only
    ''' disabled.
    ''' </summary>
    Private Sub chkActCxC_CheckedChanged(sender As Object, e As EventArgs) Handles chkActCxC.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        ' An empty connection text makes the handler do nothing but set and reset the wait cursor.
        If cmbConexiones.Text = "" Then
        Else
            ' ConfiguracionEmpresasBD runs with the selected value before CadenaConexSucursal is
            ' tested, and every statement after it uses that string or CadenaConex.
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim cnn As Boolean = BaseDatos.ProbarConexion(CadenaConexSucursal)
            ' On a failed connection test the user is told, and the handler returns before any
            ' trigger or flag is touched.
            If cnn = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.",
                                "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' Dropping the trigger when sysobjects lists it with type 'tr' lets the CREATE below
            ' run on a database that already has it.
            BaseDatos.NonQuery("IF exists(SELECT name FROM sysobjects WHERE name='TGR_DS_CXC_NE_CRD' and type='tr') DROP TRIGGER [dbo].TGR_DS_CXC_NE_CRD",
                               CadenaConexSucursal)
            ' Creates the SAFACT insert trigger. It copies columns of inserted into scalar
            ' variables, so one row's values drive the posting. @monto is monto plus mtotax when
            ' @incluiriva is 1, less descto1+descto2 only when SACONF's Idversion is below
            ' 9000400, rounded to 2 places. For example, monto 1000, discounts 50, mtotax 152 and
            ' a lower Idversion give 1102. A receivable is written only when tipofac is 'c',
            ' credito is positive and cancele+cancelc+cancelt is zero.
            BaseDatos.NonQuery(
                "CREATE TRIGGER TGR_DS_CXC_NE_CRD ON SAFACT WITH ENCRYPTION FOR INSERT " &
                "AS " &
                "BEGIN " &
                "DECLARE @tipofac	varchar(1), " &
                "@codclie varchar(15), " &
                "@numerod varchar(15), " &
                "@nroctrl varchar(20), " &
                "@codsucu varchar(5), " &
                "@codusua	varchar(10), " &
                "@codesta varchar(10), " &
                "@fechai datetime, " &
                "@fechae datetime, @fechav datetime, @monto	decimal(28,4), @mtotax decimal(28,4), @codoper varchar(10), @codvend varchar(10), @nrounicocxc int, " &
                "@credito decimal(28,4), @tgravable decimal(28,4), @factor decimal(28,4), @cancele decimal(28,4), " &
                "@cancelc decimal(28,4), @cancelt decimal(28,4), @montomex decimal(28,4), @incluiriva decimal(28,4), " &
                "@notas1 varchar(60), @notas2 varchar(60), @notas3 varchar(60), @idversion int " &
                "SET @incluiriva = 1 " &
                "SET @idversion = (SELECT Idversion FROM SACONF WHERE CodSucu='00000') " &
                "SELECT @tipofac = tipofac, @codclie = codclie, @numerod = numerod, @nroctrl = nroctrol, @codsucu = codsucu, @codusua = codusua, " &
                "@codesta = codesta, @fechai = fechai, @fechae = fechae, @fechav = fechav, " &
                "@monto = round(monto-(iif(@IdVersion<9000400,descto1+descto2,0))+iif(@incluiriva=1,mtotax,0),2), " &
                "@mtotax = mtotax, " &
                "@codoper = codoper, " &
                "@codvend = codvend, " &
                "@credito = credito, " &
                "@tgravable = tgravable, " &
                "@factor = factor, " &
                "@cancele = cancele, @cancelc = cancelc, @cancelt = cancelt, @montomex = montomex, " &
                "@notas1 = notas1, @notas2 = notas2, @notas3 = notas3 " &
                "FROM inserted " &
                "IF (@tipofac = 'c') and (@credito > 0) and ((@cancele+@cancelc+@cancelt)=0) " &
                "BEGIN " &
                "INSERT INTO SAACXC " &
                "([codclie],[numerod],[nroctrol],[codsucu],[codusua],[codesta],[tipocxc],[document],[fechat],[fechai],[fechae],[fechav]," &
                "[monto],[montoneto],[saldo],[factor],[mtotax],[saldoorg],[orgtax],[baseimpo],[codoper],[codvend]," &
                "[montomex],[saldomex],[notas1],[notas2],[notas3]) " &
                "VALUES (@codclie,'ne'+@numerod,@nroctrl,@codsucu,@codusua,@codesta,'10'," &
                "'ne'+@numerod,getdate(),@fechai,@fechae,@fechav,@monto,@tgravable,@monto,@factor,@mtotax,@monto,@mtotax,@tgravable,@codoper,@codvend," &
                "@montomex,@montomex,@notas1,@notas2,@notas3); " &
                "IF (@mtotax > 0) " &
                "BEGIN " &
                "SET @nrounicocxc=ident_current('saacxc');	INSERT INTO sataxcxc ([codsucu],[nroppal],[codtaxs],[mtotax],[monto],[tgravable]) " &
                "VALUES (@codsucu,@nrounicocxc,'iva',round(@mtotax/@tgravable*100,2),@mtotax,@tgravable); " &
                "END " &
                "END " &
                "END",
                CadenaConexSucursal)

            ' The ALTER right after the CREATE replaces that body, so this is the trigger the
            ' handler leaves. It matches 'C' and writes 'NE' prefixes. It puts @credito, not
            ' @monto, into monto, saldo and saldoorg, so @incluiriva has no effect on what it
            ' inserts. It reads the new SAACXC key with SCOPE_IDENTITY, which is limited to this
            ' scope, unlike ident_current. The SATAXCXC row stores round(mtotax/tgravable*100,2):
            ' mtotax 152 over tgravable 950 gives 16.00. That division needs tgravable nonzero
            ' whenever mtotax is positive.
            BaseDatos.NonQuery(
                "ALTER TRIGGER TGR_DS_CXC_NE_CRD ON SAFACT WITH ENCRYPTION FOR INSERT " &
                "AS " &
                "BEGIN " &
                "DECLARE @tipofac	varchar(1)," &
                "@codclie varchar(15)," &
                "@numerod varchar(15)," &
                "@nroctrl varchar(20)," &
                "@codsucu varchar(5)," &
                "@codusua	varchar(10)," &
                "@codesta varchar(10)," &
                "@fechai datetime," &
                "@fechae datetime," &
                "@fechav datetime," &
                "@monto	decimal(28,4)," &
                "@mtotax decimal(28,4)," &
                "@codoper varchar(10)," &
                "@codvend varchar(10)," &
                "@nrounicocxc int," &
                "@credito decimal(28,4)," &
                "@tgravable decimal(28,4)," &
                "@factor decimal(28,4)," &
                "@cancele decimal(28,4)," &
                "@cancelc decimal(28,4)," &
                "@cancelt decimal(28,4)," &
                "@montomex decimal(28,4)," &
                "@incluiriva decimal(28,4)," &
                "@notas1 varchar(60)," &
                "@notas2 varchar(60)," &
                "@notas3 varchar(60)," &
                "@idversion int," &
                "@NUMERODOC varchar(20) " &
                "SET @incluiriva = 1 " &
                "SET @idversion = (SELECT Idversion FROM SACONF WHERE CodSucu='00000')" &
                "	SELECT @tipofac = tipofac, @codclie = codclie, @numerod = numerod, @nroctrl = nroctrol, @codsucu = codsucu, @codusua = codusua, " &
                "@codesta = codesta, @fechai = fechai, @fechae = fechae, @fechav = fechav, " &
                "@monto = round(monto-(iif(@IdVersion<9000400,descto1+descto2,0))+iif(@incluiriva=1,mtotax,0),2), " &
                "@mtotax = mtotax, " &
                "@codoper = codoper, " &
                "@codvend = codvend, " &
                "@credito = credito, " &
                "@tgravable = tgravable, " &
                "@factor = factor, " &
                "@cancele = cancele, " &
                "@cancelc = cancelc, " &
                "@cancelt = cancelt, " &
                "@montomex = montomex, " &
                "@notas1 = notas1, " &
                "@notas2 = notas2, " &
                "@notas3 = notas3 " &
                "FROM inserted " &
                "IF (@tipofac = 'C') and (@credito > 0) and ((@cancele+@cancelc+@cancelt)=0) " &
                "BEGIN " &
                "INSERT INTO SAACXC " &
                "([codclie],[numerod],[nroctrol],[codsucu],[codusua],[codesta],[tipocxc],[document],[fechat],[fechai],[fechae],[fechav],[monto],[montoneto],[saldo],[factor],[mtotax],[saldoorg],[orgtax],[baseimpo],[codoper],[codvend],[montomex],[saldomex],[notas1],[notas2],[notas3]) " &
                "VALUES (@codclie,'NE'+@numerod,@nroctrl,@codsucu,@codusua,@codesta,'10','NE'+@numerod,getdate(),@fechai,@fechae,@fechav,@credito,@tgravable,@credito,@factor,@mtotax,@credito,@mtotax,@tgravable,@codoper,@codvend,@montomex,@montomex,@notas1,@notas2,@notas3); " &
                "SET @nrounicocxc=SCOPE_IDENTITY(); " &
                "IF (@mtotax > 0) " &
                "BEGIN " &
                "INSERT INTO SATAXCXC([codsucu],[nroppal],[codtaxs],[mtotax],[monto],[tgravable]) " &
                "VALUES (@codsucu,@nrounicocxc,'IVA',round(@mtotax/@tgravable*100,2),@mtotax,@tgravable); " &
                "END " &
                "END " &
                "END",
                CadenaConexSucursal)


            ' Creates the SAITEMFAC insert trigger. When any inserted row has TipoFac 'A', it
            ' takes the TOP 1 inserted row. If that row's OTipo is 'C', it deletes the SAACXC row
            ' numbered 'NE' plus ONumero and moves SAACXC.NumeroN and SAPAGCXC.NumeroD references
            ' from that number to the new NumeroD. For example, ONumero 123 and NumeroD 456 turn
            ' each SAPAGCXC NumeroD of 'NE123' into '456'.
            BaseDatos.NonQuery(
                "CREATE TRIGGER [dbo].[TR_DS_CXC_NE] " &
                "ON [dbo].[SAITEMFAC] " &
                "WITH ENCRYPTION " &
                "AFTER INSERT " &
                "AS " &
                "DECLARE @NUMEROD VARCHAR(20),@TIPOFAC VARCHAR(2),@OTIPO VARCHAR(1),@ONUMERO VARCHAR(20),@NROLINEA INT,@NROLINEAC INT; " &
                "IF EXISTS(SELECT * FROM INSERTED WHERE TipoFac IN('A')) " &
                "BEGIN " &
                "SELECT TOP 1 @NUMEROD=NumeroD,@TIPOFAC=TipoFac,@OTIPO=OTipo,@ONUMERO=ONumero,@NROLINEA=NroLinea,@NROLINEAC=NroLineaC " &
                "FROM INSERTED " &
                "IF @OTIPO = 'C' " &
                "BEGIN " &
                "DELETE SAACXC WHERE NumeroD = 'NE'+ @ONUMERO " &
                "UPDATE SAACXC SET NumeroN = @NUMEROD WHERE NumeroN = 'NE'+ @ONUMERO " &
                "UPDATE SAPAGCXC SET NumeroD = @NUMEROD WHERE NumeroD = 'NE'+ @ONUMERO " &
                "END " &
                "END;",
                CadenaConexSucursal)

            ' The radios choose the tax mode of the rebuilt trigger, so they are usable only while
            ' posting is on.
            If chkActCxC.Checked = True Then
                rbConIva.Enabled = True
                rbSinIva.Enabled = True
                ActCxCChk = "1"
                ' The flag lives in the sucursales row reached through CadenaConex, keyed by seq.
                ' CInt throws when SelectedValue cannot convert to an integer.
                BaseDatos.NonQuery("UPDATE sucursales SET ActCxC='1' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                ' Both triggers are switched on the branch database, CadenaConexSucursal, not on
                ' the one holding the flag.
                BaseDatos.NonQuery("ENABLE TRIGGER TGR_DS_CXC_NE_CRD ON SAFACT", CadenaConexSucursal)
                BaseDatos.NonQuery("ENABLE TRIGGER TR_DS_CXC_NE ON SAITEMFAC", CadenaConexSucursal)
            Else
                rbConIva.Enabled = False
                rbSinIva.Enabled = False
                ActCxCChk = "0"
                BaseDatos.NonQuery("UPDATE sucursales SET ActCxC='0' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                ' Disabling keeps both definitions in the database but stops SAFACT and SAITEMFAC
                ' inserts from posting or renumbering receivables.
                BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_CXC_NE_CRD ON SAFACT", CadenaConexSucursal)
                BaseDatos.NonQuery("DISABLE TRIGGER TR_DS_CXC_NE ON SAITEMFAC", CadenaConexSucursal)
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' This handler runs when rbConIva is checked and again when it is unchecked, and it reads
    ''' rbConIva.Checked only to store the flag while receivable posting is off.
    ''' </summary>
    Private Sub rbConIva_CheckedChanged(sender As Object, e As EventArgs) Handles rbConIva.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ' The connection is resolved again from the current selection, so a change of
            ' cmbConexiones between clicks targets the newly chosen database.
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim cnn As Boolean = BaseDatos.ProbarConexion(CadenaConexSucursal)
            If cnn = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.",
                                "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' With posting on, this branch writes '1' and rebuilds the SAFACT trigger with
            ' @incluiriva = 1, whichever way rbConIva changed.
            If chkActCxC.Checked = True Then
                ActNeIvaChk = "1"
                BaseDatos.NonQuery("UPDATE sucursales SET ActNeIva='1' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)

                BaseDatos.NonQuery("IF exists(SELECT name FROM sysobjects WHERE name='TGR_DS_CXC_NE_CRD' and type='tr') DROP TRIGGER [dbo].TGR_DS_CXC_NE_CRD",
                               CadenaConexSucursal)
                ' This body posts @monto, which includes mtotax here: monto 1000, no discount and
                ' mtotax 160 put 1160 into monto, saldo and saldoorg. Unlike the body chkActCxC
                ' leaves, it matches lowercase 'c' and prefixes 'ne'. A newly created trigger
                ' starts enabled, so it posts without an ENABLE call.
                BaseDatos.NonQuery(
                    "CREATE TRIGGER TGR_DS_CXC_NE_CRD ON SAFACT WITH ENCRYPTION FOR INSERT " &
                    "AS " &
                    "BEGIN " &
                    "DECLARE @tipofac	varchar(1), " &
                    "@codclie varchar(15), " &
                    "@numerod varchar(15), " &
                    "@nroctrl varchar(20), " &
                    "@codsucu varchar(5), " &
                    "@codusua	varchar(10), " &
                    "@codesta varchar(10), " &
                    "@fechai datetime, " &
                    "@fechae datetime, @fechav datetime, @monto	decimal(28,4), @mtotax decimal(28,4), @codoper varchar(10), @codvend varchar(10), @nrounicocxc int, " &
                    "@credito decimal(28,4), @tgravable decimal(28,4), @factor decimal(28,4), @cancele decimal(28,4), " &
                    "@cancelc decimal(28,4), @cancelt decimal(28,4), @montomex decimal(28,4), @incluiriva decimal(28,4), " &
                    "@notas1 varchar(60), @notas2 varchar(60), @notas3 varchar(60), @idversion int " &
                    "SET @incluiriva = 1 " &
                    "SET @idversion = (SELECT Idversion FROM SACONF WHERE CodSucu='00000') " &
                    "SELECT @tipofac = tipofac, @codclie = codclie, @numerod = numerod, @nroctrl = nroctrol, @codsucu = codsucu, @codusua = codusua, " &
                    "@codesta = codesta, @fechai = fechai, @fechae = fechae, @fechav = fechav, " &
                    "@monto = round(monto-(iif(@IdVersion<9000400,descto1+descto2,0))+iif(@incluiriva=1,mtotax,0),2), " &
                    "@mtotax = mtotax, " &
                    "@codoper = codoper, " &
                    "@codvend = codvend, " &
                    "@credito = credito, " &
                    "@tgravable = tgravable, " &
                    "@factor = factor, " &
                    "@cancele = cancele, @cancelc = cancelc, @cancelt = cancelt, @montomex = montomex, " &
                    "@notas1 = notas1, @notas2 = notas2, @notas3 = notas3 " &
                    "FROM inserted " &
                    "IF (@tipofac = 'c') and (@credito > 0) and ((@cancele+@cancelc+@cancelt)=0) " &
                    "BEGIN " &
                    "INSERT INTO SAACXC " &
                    "([codclie],[numerod],[nroctrol],[codsucu],[codusua],[codesta],[tipocxc],[document],[fechat],[fechai],[fechae],[fechav]," &
                    "[monto],[montoneto],[saldo],[factor],[mtotax],[saldoorg],[orgtax],[baseimpo],[codoper],[codvend]," &
                    "[montomex],[saldomex],[notas1],[notas2],[notas3]) " &
                    "VALUES (@codclie,'ne'+@numerod,@nroctrl,@codsucu,@codusua,@codesta,'10'," &
                    "'ne'+@numerod,getdate(),@fechai,@fechae,@fechav,@monto,@tgravable,@monto,@factor,@mtotax,@monto,@mtotax,@tgravable,@codoper,@codvend," &
                    "@montomex,@montomex,@notas1,@notas2,@notas3); " &
                    "IF (@mtotax > 0) " &
                    "BEGIN " &
                    "SET @nrounicocxc=SCOPE_IDENTITY();	" &
                    "INSERT INTO sataxcxc ([codsucu],[nroppal],[codtaxs],[mtotax],[monto],[tgravable]) " &
                    "VALUES (@codsucu,@nrounicocxc,'iva',round(@mtotax/@tgravable*100,2),@mtotax,@tgravable); " &
                    "END " &
                    "END " &
                    "END",
                    CadenaConexSucursal)
            Else
                ' Example: when rbConIva is unchecked the flag written is "0", and the trigger
                ' stays as it was.
                ActNeIvaChk = If(rbConIva.Checked, "1", "0")
                BaseDatos.NonQuery("UPDATE sucursales SET ActNeIva='" & ActNeIvaChk & "' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' This handler runs when rbSinIva is checked and again when it is unchecked, and it reads
    ''' rbSinIva.Checked only to store the flag while receivable posting is off.
    ''' </summary>
    Private Sub rbSinIva_CheckedChanged(sender As Object, e As EventArgs) Handles rbSinIva.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim cnn As Boolean = BaseDatos.ProbarConexion(CadenaConexSucursal)
            If cnn = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.",
                                "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If

            ' With posting on, this branch writes '0' and rebuilds the trigger with @incluiriva =
            ' 0, whichever way rbSinIva changed.
            If chkActCxC.Checked = True Then
                ActNeIvaChk = "0"
                BaseDatos.NonQuery("UPDATE sucursales SET ActNeIva='0' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)

                BaseDatos.NonQuery("IF exists(SELECT name FROM sysobjects WHERE name='TGR_DS_CXC_NE_CRD' and type='tr') DROP TRIGGER [dbo].TGR_DS_CXC_NE_CRD",
                                   CadenaConexSucursal)
                ' Same body as the rbConIva rebuild except @incluiriva = 0, so @monto leaves out
                ' mtotax. Monto 1000, no discount and mtotax 160 post 1000, while the SATAXCXC row
                ' still records the 160 of tax.
                BaseDatos.NonQuery(
                    "CREATE TRIGGER TGR_DS_CXC_NE_CRD ON SAFACT WITH ENCRYPTION FOR INSERT " &
                    "AS " &
                    "BEGIN " &
                    "DECLARE @tipofac	varchar(1), " &
                    "@codclie varchar(15), " &
                    "@numerod varchar(15), " &
                    "@nroctrl varchar(20), " &
                    "@codsucu varchar(5), " &
                    "@codusua	varchar(10), " &
                    "@codesta varchar(10), " &
                    "@fechai datetime, " &
                    "@fechae datetime, @fechav datetime, @monto	decimal(28,4), @mtotax decimal(28,4), @codoper varchar(10), @codvend varchar(10), @nrounicocxc int, " &
                    "@credito decimal(28,4), @tgravable decimal(28,4), @factor decimal(28,4), @cancele decimal(28,4), " &
                    "@cancelc decimal(28,4), @cancelt decimal(28,4), @montomex decimal(28,4), @incluiriva decimal(28,4), " &
                    "@notas1 varchar(60), @notas2 varchar(60), @notas3 varchar(60), @idversion int " &
                    "SET @incluiriva = 0 " &
                    "SET @idversion = (SELECT Idversion FROM SACONF WHERE CodSucu='00000') " &
                    "SELECT @tipofac = tipofac, @codclie = codclie, @numerod = numerod, @nroctrl = nroctrol, @codsucu = codsucu, @codusua = codusua, " &
                    "@codesta = codesta, @fechai = fechai, @fechae = fechae, @fechav = fechav, " &
                    "@monto = round(monto-(iif(@IdVersion<9000400,descto1+descto2,0))+iif(@incluiriva=1,mtotax,0),2), " &
                    "@mtotax = mtotax, " &
                    "@codoper = codoper, " &
                    "@codvend = codvend, " &
                    "@credito = credito, " &
                    "@tgravable = tgravable, " &
                    "@factor = factor, " &
                    "@cancele = cancele, @cancelc = cancelc, @cancelt = cancelt, @montomex = montomex, " &
                    "@notas1 = notas1, @notas2 = notas2, @notas3 = notas3 " &
                    "FROM inserted " &
                    "IF (@tipofac = 'c') and (@credito > 0) and ((@cancele+@cancelc+@cancelt)=0) " &
                    "BEGIN " &
                    "INSERT INTO SAACXC " &
                    "([codclie],[numerod],[nroctrol],[codsucu],[codusua],[codesta],[tipocxc],[document],[fechat],[fechai],[fechae],[fechav]," &
                    "[monto],[montoneto],[saldo],[factor],[mtotax],[saldoorg],[orgtax],[baseimpo],[codoper],[codvend]," &
                    "[montomex],[saldomex],[notas1],[notas2],[notas3]) " &
                    "VALUES (@codclie,'ne'+@numerod,@nroctrl,@codsucu,@codusua,@codesta,'10'," &
                    "'ne'+@numerod,getdate(),@fechai,@fechae,@fechav,@monto,@tgravable,@monto,@factor,@mtotax,@monto,@mtotax,@tgravable,@codoper,@codvend," &
                    "@montomex,@montomex,@notas1,@notas2,@notas3); " &
                    "IF (@mtotax > 0) " &
                    "BEGIN " &
                    "SET @nrounicocxc=SCOPE_IDENTITY();	" &
                    "INSERT INTO sataxcxc ([codsucu],[nroppal],[codtaxs],[mtotax],[monto],[tgravable]) " &
                    "VALUES (@codsucu,@nrounicocxc,'iva',round(@mtotax/@tgravable*100,2),@mtotax,@tgravable); " &
                    "END " &
                    "END " &
                    "END",
                    CadenaConexSucursal)
            Else
                ' The mapping is inverted relative to rbConIva: rbSinIva checked stores "0" and
                ' unchecked stores "1", so both radios write the same flag for the same selection.
                ActNeIvaChk = If(rbSinIva.Checked, "0", "1")
                BaseDatos.NonQuery("UPDATE sucursales SET ActNeIva='" & ActNeIvaChk & "' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Rebuilds TGR_DS_SACLIE, then turns the customer currency flag on or off in three places: the
    ''' stored setting, existing SACLIE rows and the trigger's enabled state.
    ''' </summary>
    Private Sub chkMonedaClie_CheckedChanged(sender As Object, e As EventArgs) Handles chkMonedaClie.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim cnn As Boolean = BaseDatos.ProbarConexion(CadenaConexSucursal)
            If cnn = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.",
                                "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' The drop-then-create pair makes TGR_DS_SACLIE exist before the ENABLE or DISABLE
            ' below names it.
            BaseDatos.NonQuery("IF exists(SELECT name FROM sysobjects WHERE name='TGR_DS_SACLIE' and type='tr') DROP TRIGGER [dbo].TGR_DS_SACLIE",
                               CadenaConexSucursal)
            ' After any SACLIE insert, the trigger sets EsMoneda to 1 on every row still at 0, not
            ' only on the inserted ones.
            BaseDatos.NonQuery("CREATE TRIGGER [dbo].TGR_DS_SACLIE " &
                               "ON [dbo].[SACLIE] " &
                               "WITH ENCRYPTION " &
                               "AFTER INSERT " &
                               "AS " &
                               "BEGIN " &
                               "UPDATE SACLIE SET EsMoneda = 1 WHERE EsMoneda=0 END",
                               CadenaConexSucursal)

            If chkMonedaClie.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET EsMonedaClie='1' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                ' Existing customers are moved to EsMoneda 1 first, and the trigger then keeps new
                ' ones there.
                BaseDatos.NonQuery("UPDATE SACLIE SET EsMoneda='1' WHERE EsMoneda='0' ", CadenaConexSucursal)
                BaseDatos.NonQuery("ENABLE TRIGGER TGR_DS_SACLIE ON SACLIE", CadenaConexSucursal)
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET EsMonedaClie='0' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                ' Turning off resets every customer with EsMoneda 1 to 0, including ones that held
                ' 1 before the option was turned on. The trigger is then disabled, so later
                ' inserts keep whatever EsMoneda they arrive with.
                BaseDatos.NonQuery("UPDATE SACLIE SET EsMoneda='0' WHERE EsMoneda='1' ", CadenaConexSucursal)
                BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_SACLIE ON SACLIE", CadenaConexSucursal)
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

    ''' <summary>
    ''' Same sequence as chkMonedaClie_CheckedChanged, applied to SAPROV with trigger TGR_DS_SAPROV
    ''' and the EsMonedaProv flag.
    ''' </summary>
    Private Sub chkMonedaProv_CheckedChanged(sender As Object, e As EventArgs) Handles chkMonedaProv.CheckedChanged
        Cursor.Current = Cursors.WaitCursor
        If cmbConexiones.Text = "" Then
        Else
            ConfiguracionEmpresasBD(cmbConexiones.SelectedValue)
            Dim cnn As Boolean = BaseDatos.ProbarConexion(CadenaConexSucursal)
            If cnn = False Then
                MessageBox.Show("Problemas de Comunicación con la BD. Verifique en conexión.",
                                "Informe de Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            BaseDatos.NonQuery("IF exists(SELECT name FROM sysobjects WHERE name='TGR_DS_SAPROV' and type='tr') DROP TRIGGER [dbo].TGR_DS_SAPROV",
                               CadenaConexSucursal)
            ' Like the customer trigger, this one updates every SAPROV row whose EsMoneda is 0
            ' after each insert.
            BaseDatos.NonQuery("CREATE TRIGGER [dbo].TGR_DS_SAPROV " &
                               "ON [dbo].[SAPROV] " &
                               "WITH ENCRYPTION " &
                               "AFTER INSERT " &
                               "AS " &
                               "BEGIN " &
                               "UPDATE SAPROV SET EsMoneda = 1 WHERE EsMoneda=0 END",
                               CadenaConexSucursal)

            If chkMonedaProv.Checked = True Then
                BaseDatos.NonQuery("UPDATE sucursales SET EsMonedaProv='1' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                ' Existing suppliers are set to 1 before the trigger is enabled, so old and new
                ' rows end up alike.
                BaseDatos.NonQuery("UPDATE SAPROV SET EsMoneda='1' WHERE EsMoneda='0' ", CadenaConexSucursal)
                BaseDatos.NonQuery("ENABLE TRIGGER TGR_DS_SAPROV ON SAPROV", CadenaConexSucursal)
            Else
                BaseDatos.NonQuery("UPDATE sucursales SET EsMonedaProv='0' " &
                                   " WHERE seq ='" & CInt(cmbConexiones.SelectedValue) & "' ", CadenaConex)
                ' Resets every supplier with EsMoneda 1 to 0, including ones that held 1 before
                ' the option was turned on.
                BaseDatos.NonQuery("UPDATE SAPROV SET EsMoneda='0' WHERE EsMoneda='1' ", CadenaConexSucursal)
                BaseDatos.NonQuery("DISABLE TRIGGER TGR_DS_SAPROV ON SAPROV", CadenaConexSucursal)
            End If
        End If
        Cursor.Current = Cursors.Default
    End Sub

End Class
