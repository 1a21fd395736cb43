' Toggles per-branch purchase options for the branch picked in cmbConexiones and fills that combo
' with the connections that can be configured. Each option's flag is stored in the sucursales
' table through CadenaConex, keyed by the selected seq. The prorating option also creates or
' removes a trigger and its SACOMP group 11 definitions in the branch database through
' CadenaConexSucursal. After a new connection is saved in its dialog, CargarConexiones rebinds the
' combo. Both checkbox handlers return early while the combo text is empty.
Imports System.Data.SqlClient
Imports System.Environment
Imports Newtonsoft.Json

Partial Public Class frmConfigurarConexion
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The seq is embedded in the SQL with each single quote doubled, so a value containing an
    ''' apostrophe stays inside the string literal.
    ''' </summary>
    Private Sub chkProrrateo_CheckedChanged(sender As Object, e As EventArgs) Handles chkProrrateo.CheckedChanged
        '10052025
        If cmbConexiones.Text = "" Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        ' When checked, the flag is written first and then the trigger is created. CREATE OR ALTER
        ' replaces an existing trigger, so checking the box again does not fail. For each distinct
        ' document in the inserted SAITEMCOM rows, the trigger sums MtoTax over all of that
        ' document's service lines (EsServ = 1), including earlier ones. If the sum is non-zero,
        ' it updates [Monto Deducible] in SACOMP_11, or inserts a new row with [Habilitar
        ' Prorrateo] = 1. For example, service lines taxed 10 and 5 give 15; a document with only
        ' non-service lines totals 0 and gets no row.
        If chkProrrateo.Checked Then
            BaseDatos.NonQuery("UPDATE sucursales SET ActProrrateoCompra='1'  WHERE seq ='" & Replace(Convert.ToString(cmbConexiones.SelectedValue), "'", "''") & "' ", CadenaConex)

            'Agregar el trigger en la base general
            BaseDatos.NonQuery("
                    CREATE OR ALTER TRIGGER CREDITOS_FISCALES_PARCIALES
                        ON SAITEMCOM
                        AFTER INSERT
                        AS
                        BEGIN
                            SET NOCOUNT ON;

                            DECLARE 
                                @CODPROV  VARCHAR(25),
                                @NUMEROD  VARCHAR(25),
                                @TIPOCOM  VARCHAR(1),
                                @CODSUCU  VARCHAR(5),
                                @MONTO    DECIMAL(28,4);

                            DECLARE DOCS CURSOR LOCAL FAST_FORWARD FOR
                                SELECT DISTINCT CodProv, NumeroD, TipoCom, CodSucu
                                FROM inserted;

                            OPEN DOCS;
                            FETCH NEXT FROM DOCS INTO @CODPROV, @NUMEROD, @TIPOCOM, @CODSUCU;

                            WHILE @@FETCH_STATUS = 0
                            BEGIN

                            SELECT @MONTO = ISNULL(SUM(MtoTax), 0)
                            FROM SAITEMCOM
                            WHERE CodProv = @CODPROV
                              AND NumeroD = @NUMEROD
                              AND TipoCom = @TIPOCOM
                              AND CodSucu = @CODSUCU
                              AND EsServ  = 1; 

                            IF NOT (@MONTO = 0 OR @MONTO IS NULL)
                            BEGIN
                            IF EXISTS (
                                SELECT 1 FROM SACOMP_11
                                WHERE CodProv = @CODPROV
                                  AND NumeroD = @NUMEROD
                                  AND TipoCom = @TIPOCOM
                                  AND CodSucu = @CODSUCU
                            )
                            BEGIN
                                UPDATE SACOMP_11
                                SET [Monto Deducible] = @MONTO
                                WHERE CodProv = @CODPROV
                                  AND NumeroD = @NUMEROD
                                  AND TipoCom = @TIPOCOM
                                  AND CodSucu = @CODSUCU;
                            END
                            ELSE
                            BEGIN
                                INSERT INTO SACOMP_11 (CodSucu, TipoCom, NumeroD, CodProv, [Habilitar Prorrateo], [Monto Deducible])
                                VALUES (@CODSUCU, @TIPOCOM, @NUMEROD, @CODPROV, 1, @MONTO);
                            END
                            END

                            FETCH NEXT FROM DOCS INTO @CODPROV, @NUMEROD, @TIPOCOM, @CODSUCU;
                            END

                            CLOSE DOCS;
                            DEALLOCATE DOCS;

                        END
                ", CadenaConexSucursal)

        Else
            'Borramos los grupos para que no salgan dichos campos.
            BaseDatos.NonQuery("DELETE SAAGRUPOS WHERE CodTbl ='SACOMP' AND NumGrp='11' ", CadenaConexSucursal)
            ' These deletes, together with the SAAGRUPOS delete before them, remove every
            ' definition of SACOMP group 11 in the branch database.
            BaseDatos.NonQuery("DELETE SAACAMPOS WHERE CodTbl ='SACOMP' AND NumGrp='11' ", CadenaConexSucursal)
            BaseDatos.NonQuery("DELETE SATABL WHERE tablename ='SACOMP_11' ", CadenaConexSucursal)
            BaseDatos.NonQuery("DELETE SAAOPER WHERE CodTbl ='SACOMP' AND NumGrp='11' ", CadenaConexSucursal)
            ' The central flag is cleared only after the branch cleanup statements have run.
            BaseDatos.NonQuery("UPDATE sucursales SET ActProrrateoCompra='0'  WHERE seq ='" & Replace(Convert.ToString(cmbConexiones.SelectedValue), "'", "''") & "' ", CadenaConex)
            ' The OBJECT_ID check lets unchecking succeed even when the trigger was never created.
            BaseDatos.NonQuery("
                    IF OBJECT_ID('CREDITOS_FISCALES_PARCIALES', 'TR') IS NOT NULL
                        DROP TRIGGER CREDITOS_FISCALES_PARCIALES
                ", CadenaConexSucursal)
        End If
        Cursor.Current = Cursors.Default

    End Sub

    ''' <summary>
    ''' Only the central verPreciosModuloAct flag changes here; nothing is written to the branch
    ''' database.
    ''' </summary>
    Private Sub chkVerModuloPrecios_CheckedChanged(sender As Object, e As EventArgs) Handles chkVerModuloPrecios.CheckedChanged
        '200225
        If cmbConexiones.Text = "" Then Exit Sub
        Cursor.Current = Cursors.WaitCursor
        If chkVerModuloPrecios.Checked Then

            BaseDatos.NonQuery("UPDATE sucursales SET verPreciosModuloAct = '1'  WHERE seq ='" & Replace(Convert.ToString(cmbConexiones.SelectedValue), "'", "''") & "' ", CadenaConex)

        Else
            BaseDatos.NonQuery("UPDATE sucursales SET verPreciosModuloAct = '0'  WHERE seq ='" & Replace(Convert.ToString(cmbConexiones.SelectedValue), "'", "''") & "' ", CadenaConex)

        End If

        Cursor.Current = Cursors.Default
    End Sub

    'Nueva conexión
    Private Sub btnNewConexion_Click(sender As Object, e As EventArgs) Handles btnNewConexion.Click
        Dim frmNew As New frmConfigurarConexionesDet
        frmNew.ShowDialog()
        ' The list is reloaded only when the dialog reports OK, so cancelling keeps the current
        ' list and selection.
        If frmNew.DialogResult = DialogResult.OK Then
            CargarConexiones()
        End If


    End Sub

    Private Sub CargarConexiones()
        ' Unbinding first lets the combo accept a fresh DataTable instead of keeping the old
        ' binding.
        cmbConexiones.DataSource = Nothing

        Dim dt As DataTable = New DataTable
        dt = New DataTable
        ' Only rows with TipoConex '1' are listed, ordered by branch name; seq is what the
        ' checkbox handlers read through SelectedValue.
        dt = BaseDatos.HacerQuery("SELECT seq,sucursal FROM sucursales WHERE TipoConex='1' ORDER BY sucursal", CadenaConex)

        cmbConexiones.DataSource = dt
        cmbConexiones.DisplayMember = "sucursal"
        cmbConexiones.ValueMember = "seq"
        ' After a reload, the selection is set by value to 0 rather than left on the first row.
        cmbConexiones.SelectedValue = 0
    End Sub


End Class
