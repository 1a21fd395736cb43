Partial Public Class frmActualizarPrecios
    Inherits Form

    ''' <summary>
    ''' Applies the typed rate to every checked grid row. Before the row loop it rewrites the
    ''' rate in SACONF, the active cards in SATARJ and the DS_HISTORY log, and optionally
    ''' TaSpMultiCurrency; those writes stay even if a row later fails. With a VES base
    ''' currency, grid values are multiplied by the rate and written to SAPROD or SASERV, and to
    ''' their lots and offers. Otherwise the dollar columns of SAPROD_10 or SASERV_10 are
    ''' filled. At the end the grid is cleared and the optional quote, CxC and CxP passes run in
    ''' that order.
    ''' </summary>
    Private Sub cmdActualizar_Click(sender As Object, e As EventArgs) Handles btnActualizar.Click
        ' Answering No leaves everything untouched.
        If MessageBox.Show("Esta seguro de actualizar?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' The grid-sourced locals and the values computed from them are plain Doubles. The
            ' readers below assign every source variable for each checked row before any formula
            ' uses it, so a source never carries a number from another row.
            Dim costoAnt As Double = 0
            Dim Pcosto As Double = 0
            Dim PpRecio1I As Double = 0
            Dim PpRecio2I As Double = 0
            Dim PpRecio3I As Double = 0
            Dim costoAct As Double = 0
            Dim PrecioUAnt As Double = 0
            Dim Precio1Act As Double = 0
            Dim Precio2Act As Double = 0
            Dim Precio3Act As Double = 0
            Dim PrecioUAct As Double = 0
            Dim PrecioI1Ant As Double = 0
            Dim PrecioI2Ant As Double = 0
            Dim Precio1Ant As Double = 0
            Dim Precio2Ant As Double = 0
            Dim Precio3Ant As Double = 0
            Dim Poliva As Integer = 0
            Dim Piva As Double = 0
            Dim PrecioU2Ant As Double = 0
            Dim PrecioU2Act As Double = 0
            Dim PrecioU3Act As Double = 0
            Dim PPrecioU As Double = 0
            Dim PPrecioU2 As Double = 0
            Dim PPrecioU3 As Double = 0
            Dim PpOfertaB As Double = 0
            Dim PpOfertaA As Double = 0
            Dim PpOferta As Double = 0
            ' ActLog starts at zero on each click and is shown in the closing message. The VES
            ' batched path adds one per successful batch, and the non-VES branch adds one for each
            ' row it reaches.
            Dim ActLog As Integer = 0
            Dim factor As Double = 0
            Dim NumFilas As Integer = 0
            ' RP4 only ever changes to 1, right after the three TaSpMultiCurrency updates.
            Dim RP4 As Integer = 0

            ' Turns BuscarFechaLocal's value into "yyyy-MM-dd HH:mm:ss" text and back through
            ' CDate, which keeps only whole seconds. The date stamps written below come from
            ' GETDATE() on the server, not from this value.
            Dim FechaHoy As Date = FormatDateTime(CDate(BuscarFechaLocal().ToString("yyyy-MM-dd HH:mm:ss")), DateFormat.GeneralDate)

            ' An empty grid writes nothing, not even the rate in SACONF; only the warning is
            ' shown.
            If DataGridView1.Rows.Count > 0 Then

                ' WaitCursor stays on through the rate writes and the row loop and is set back to
                ' Default after the loop. Every database call in between runs on the UI thread.
                Cursor.Current = Cursors.WaitCursor

                ' NumFilas counts every row, checked or not, so the closing message compares
                ' updated rows against the whole grid.
                NumFilas = DataGridView1.Rows.Count
                ' Writes of PrecioI1 to PrecioI3 in SAPROD are gated on this, so a SAPROD
                ' without those columns still gets its other prices.
                Dim tienePreciosI = ExisteCampoTabla("SAPROD", "PrecioI1")

                ' The rate may be typed with either separator; it is rewritten to
                ' SeparadorDecimal before CDbl, which parses with the current culture. With
                ' SeparadorDecimal "." the input "36,5" becomes "36.5" and yields 36.5.
                ' Non-numeric text makes CDbl throw before any database write.
                If SeparadorDecimal = "." Then
                    factor = CDbl(Replace(txtFactor.Text, ",", "."))
                Else
                    ' Comma-decimal cultures get the reverse swap, so "36.5" becomes "36,5" before
                    ' CDbl reads it.
                    factor = CDbl(Replace(txtFactor.Text, ".", ","))
                End If

                ' A zero or negative rate writes nothing and shows the warning below.
                If factor > 0 Then
                    ' BuscarFactorSaint runs before SACONF is rewritten, so whatever it reads from
                    ' the branch database comes before this click's rate. tasaAnterior is used
                    ' only by the notification call further down.
                    Dim tasaAnterior As Double = BuscarFactorSaint(CadenaConexSucursal)

                    If SiglasIsoBase <> "VES" And SiglasIsoRef <> "VES" Then
                        ' Replace(factor, ",", ".") recurs in every statement. The Double is
                        ' turned to text in the current culture, so a comma decimal is swapped
                        ' for the dot SQL Server reads: 36,5 goes out as '36.5'. UsaFactorM
                        ' and EsMoneda get 2 only when neither the base nor the reference
                        ' currency is VES.
                        BaseDatos.NonQuery("UPDATE SACONF SET Factor='" & Replace(factor, ",", ".") & "', FactorM='" & Replace(factor, ",", ".") & "', UsaFactorM=2, SimbFac='$', EsMoneda=2 ", CadenaConexSucursal)
                    Else
                        ' Reached when either code is VES, for example base VES with reference
                        ' USD, which stores UsaFactorM and EsMoneda as 1. Neither SACONF statement
                        ' has a WHERE clause, so every SACONF row gets the new Factor and FactorM.
                        BaseDatos.NonQuery("UPDATE SACONF SET Factor='" & Replace(factor, ",", ".") & "', FactorM='" & Replace(factor, ",", ".") & "', UsaFactorM=1, SimbFac='$', EsMoneda=1 ", CadenaConexSucursal)
                    End If

                    Dim dtpguntrajeta As New DataTable
                    ' Only active cards are touched. Class BS gets the rate and USD is pinned
                    ' to 1. Any other class gets the rate only on rows with TipoIns '0'; rows
                    ' with another TipoIns keep their Monto.
                    dtpguntrajeta = BaseDatos.HacerQuery("SELECT * FROM SATARJ WITH (NOLOCK) WHERE Activo='1' ", CadenaConexSucursal)
                    ' Each active card gets its own UPDATE, keyed by CodTarj. Clase is matched by
                    ' exact text, so any class other than BS or USD falls through to the TipoIns
                    ' branch.
                    For k = 0 To dtpguntrajeta.Rows.Count - 1
                        If dtpguntrajeta.Rows(k).Item("Clase").ToString = "BS" Then
                            BaseDatos.NonQuery("UPDATE SATARJ SET Monto='" & Replace(factor, ",", ".") & "' WHERE CodTarj='" & TextoSql(dtpguntrajeta.Rows(k).Item("CodTarj")) & "' ", CadenaConexSucursal)
                        ElseIf dtpguntrajeta.Rows(k).Item("Clase").ToString = "USD" Then
                            ' The USD pin is the literal '1', whatever rate was typed.
                            BaseDatos.NonQuery("UPDATE SATARJ SET Monto='1' WHERE CodTarj='" & TextoSql(dtpguntrajeta.Rows(k).Item("CodTarj")) & "' ", CadenaConexSucursal)
                        Else
                            ' The TipoIns filter sits in the WHERE clause. The statement still
                            ' runs for every such card and simply matches no row when TipoIns is
                            ' not '0'.
                            BaseDatos.NonQuery("UPDATE SATARJ SET Monto='" & Replace(factor, ",", ".") & "' WHERE TipoIns='0' AND CodTarj='" & TextoSql(dtpguntrajeta.Rows(k).Item("CodTarj")) & "' ", CadenaConexSucursal)
                        End If
                    Next

                    ' This is the only write through CadenaConex; every other one uses
                    ' CadenaConexSucursal. Quotes in the company name are doubled the same way
                    ' TextoSql does.
                    BaseDatos.NonQuery("INSERT INTO DS_HISTORY (Empresa,Usuario,Dolar,Fecha) VALUES ('" & Replace(cmbEmpresa.Text, "'", "''") & "','" & TextoSql(UsuarioSaint) & "','" & Replace(factor, ",", ".") & "',GETDATE())", CadenaConex)
                    ' Runs only when _notificarFactor is set, after SACONF, SATARJ and DS_HISTORY
                    ' have already been written. It receives tasaAnterior and the new factor
                    ' together with UsuarioSaint.
                    If _notificarFactor Then TelegramHelper.NotificarCambioDolar(_tokenTelegram, chatIdAdmTelegram, CadenaConexSucursal, tasaAnterior, factor, UsuarioSaint)

                    ' TaSpMultiCurrency is touched only when this box is checked. Its three rows
                    ' are chosen by IdCurrency 1, 17 and 7, and the first one gets the typed rate.
                    If chkTasaSimplyDolar.Checked Then
                        ' round(...,2) runs in SQL Server on the quoted literal, so 36.4567 is
                        ' stored as 36.46.
                        BaseDatos.NonQuery("UPDATE TaSpMultiCurrency SET Factor=round('" & Replace(factor, ",", ".") & "',2) WHERE IdCurrency=1 ", CadenaConexSucursal)
                        ' IdCurrency 17 and 7 take TasaEUR and TasaUSD, which are held outside
                        ' this method and are not the typed rate. A comma decimal in either value
                        ' is swapped for a dot, as with factor.
                        BaseDatos.NonQuery("UPDATE TaSpMultiCurrency SET Factor=round('" & Replace(TasaEUR, ",", ".") & "',2) WHERE IdCurrency=17 ", CadenaConexSucursal)
                        BaseDatos.NonQuery("UPDATE TaSpMultiCurrency SET Factor=round('" & Replace(TasaUSD, ",", ".") & "',2) WHERE IdCurrency=7 ", CadenaConexSucursal)
                        RP4 = 1
                    End If

                    ' The bar covers every grid row, checked or not, which matches NumFilas.
                    ProgressBar1.Minimum = 0
                    ' Maximum equals the row count and Value is set to i + 1, so the bar ends
                    ' full on the last row.
                    ProgressBar1.Maximum = DataGridView1.Rows.Count

                    ' Rows are handled in grid order, and each row's writes finish or are sent
                    ' before the next row starts. A failure in a later row therefore leaves the
                    ' earlier rows already updated in the database.
                    For i As Integer = 0 To DataGridView1.RowCount - 1
                        ProgressBar1.Value = i + 1
                        ' Only rows whose column 19 cell equals CheckState.Checked are
                        ' processed; unchecked rows still advance the progress bar and the
                        ' label.
                        If DataGridView1.Rows(i).Cells(19).Value = CheckState.Checked Then
                            ' These column positions must match the grid layout exactly.
                            ' Column 0 holds the item code and column 19 the check box. A cell
                            ' that cannot be converted to a number makes CDbl throw.
                            Pcosto = CDbl(DataGridView1.Rows(i).Cells(2).Value)
                            Precio1Ant = CDbl(DataGridView1.Rows(i).Cells(3).Value)
                            Precio2Ant = CDbl(DataGridView1.Rows(i).Cells(4).Value)
                            Precio3Ant = CDbl(DataGridView1.Rows(i).Cells(5).Value)
                            ' costoAnt (column 6) is the cost source in the VES branch. Pcosto
                            ' (column 2) is the cost source when the base is not VES.
                            costoAnt = CDbl(DataGridView1.Rows(i).Cells(6).Value)
                            ' Columns 7 to 9 feed Precio1 to Precio3 in the VES branch. Columns 3
                            ' to 5 (Precio1Ant to Precio3Ant) feed the dollar prices in the other
                            ' branch.
                            PpRecio1I = CDbl(DataGridView1.Rows(i).Cells(7).Value)
                            PpRecio2I = CDbl(DataGridView1.Rows(i).Cells(8).Value)
                            PpRecio3I = CDbl(DataGridView1.Rows(i).Cells(9).Value)
                            PrecioU2Ant = CDbl(DataGridView1.Rows(i).Cells(10).Value)
                            PrecioU2Act = CDbl(DataGridView1.Rows(i).Cells(11).Value)
                            PrecioU3Act = CDbl(DataGridView1.Rows(i).Cells(12).Value)
                            ' Poliva is read with CInt and works as a switch: only the value 0
                            ' makes the formulas below divide the tax out.
                            Poliva = CInt(DataGridView1.Rows(i).Cells(13).Value)
                            ' Piva is a percentage. A value of 16 gives the divisor 16 / 100 + 1 =
                            ' 1.16, and 0 gives a divisor of 1, leaving the value unchanged.
                            Piva = CDbl(DataGridView1.Rows(i).Cells(14).Value)
                            ' Columns 15 to 17 feed PrecioU, PrecioU2 and PrecioU3 in SAPROD, and
                            ' PrecioU1 to PrecioU3 in SALOTE when lots are on.
                            PPrecioU = CDbl(DataGridView1.Rows(i).Cells(15).Value)
                            PPrecioU2 = CDbl(DataGridView1.Rows(i).Cells(16).Value)
                            PPrecioU3 = CDbl(DataGridView1.Rows(i).Cells(17).Value)
                            PpOfertaB = CDbl(DataGridView1.Rows(i).Cells(18).Value)
                            PpOfertaA = CDbl(DataGridView1.Rows(i).Cells(20).Value)
                            PpOferta = CDbl(DataGridView1.Rows(i).Cells(21).Value)

                            ' These flags are reset for every row, but costoAct, Precio1Act to
                            ' Precio3Act and the other computed values are declared outside
                            ' the loop and keep the previous row's numbers. The batched path
                            ' reads the computed costs and prices only behind a flag set for
                            ' this row, so a field not recalculated here is never written with
                            ' another item's value.
                            Dim Actlogda10 As Integer = 0
                            Dim Actlogspr As Integer = 0
                            Dim ActlogCostoAct As Integer = 0
                            Dim ActlogSaprod10 As Integer = 0
                            Dim ActlogSaioeo As Integer = 0
                            Dim ActlogPrecio1Act As Integer = 0
                            Dim ActlogPrecio2Act As Integer = 0
                            Dim ActlogPrecio3Act As Integer = 0
                            Dim ActlogPrecioU As Integer = 0
                            Dim ActlogPrecioU2 As Integer = 0
                            Dim ActlogPrecioU3 As Integer = 0
                            ' The PrecioI flags are set only when tienePreciosI is true. The same
                            ' flags also gate the PrecioI fragments of the batched SASERV
                            ' statement, so for services those columns are batched only when
                            ' SAPROD has PrecioI1.
                            Dim ActlogPrecioI1I As Integer = 0
                            Dim ActlogPrecioI2I As Integer = 0
                            Dim ActlogPrecioI3I As Integer = 0
                            Dim ActlogOfer As Integer = 0
                            Dim ActlogLote As Integer = 0

                            ' A row is skipped, and not counted, when every one of these
                            ' sources is zero or negative. The offer columns are not part of
                            ' this test.
                            If costoAnt > 0 Or PpRecio1I > 0 Or PpRecio2I > 0 Or PpRecio3I > 0 Or PPrecioU > 0 Or PPrecioU2 > 0 Or PPrecioU3 > 0 Or Precio1Ant > 0 Or Precio2Ant > 0 Or Precio3Ant > 0 Or Pcosto > 0 Then
                                ' cmbTipo 1 works on SAPROD and 2 on SASERV. Actlogda10 and
                                ' Actlogspr pick which batched statement is built later.
                                If cmbTipo.SelectedValue = 1 Then
                                    ' Actlogda10 marks the SAPROD route and Actlogspr the SASERV
                                    ' route. Exactly one of them is 1 when cmbTipo is 1 or 2.
                                    Actlogda10 = 1
                                    Actlogspr = 0
                                    ' ActSP_Chk is tested against "0" for immediate writes and "1"
                                    ' for the batch. With any other value both paths stay idle:
                                    ' only the offer updates run, and the row is not counted.
                                    If ActSP_Chk = "0" Then
                                        ' In immediate mode (ActSP_Chk "0") the rate stamp is
                                        ' written here. In batched mode the same statement is
                                        ' built at the end of the row.
                                        BaseDatos.NonQuery("UPDATE SAPROD_10 SET Dolar='" & Replace(factor, ",", ".") & "', Fecha=GETDATE(), CodUsua='" & TextoSql(UsuarioSaint) & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                    End If

                                End If
                                ' A SelectedValue other than 1 or 2 leaves both route flags at 0.
                                ' Batched mode then builds no statement, while the immediate
                                ' writes below treat anything but 1 as services and write no rate
                                ' stamp.
                                If cmbTipo.SelectedValue = 2 Then
                                    Actlogda10 = 0
                                    Actlogspr = 1
                                    If ActSP_Chk = "0" Then
                                        BaseDatos.NonQuery("UPDATE SASERV_10 SET Dolar='" & Replace(factor, ",", ".") & "', Fecha=GETDATE(), CodUsua='" & TextoSql(UsuarioSaint) & "' WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                    End If

                                End If

                                ' ActlogLote only feeds the batched SALOTE statement. The
                                ' immediate lot writes test chkLotes directly.
                                If chkLotes.Checked Then
                                    ActlogLote = 1
                                End If

                                ' With a VES base, columns 6, 7-9, 15-18, 20 and 21 are
                                ' multiplied by the rate, rounded and written to the main
                                ' tables. With any other base, columns 2-5 are multiplied and
                                ' written unrounded to the dollar columns of the _10 tables.
                                If SiglasIsoBase = "VES" Then
                                    ' Each field is recalculated only when its option is on
                                    ' and its source value is positive; otherwise its stored
                                    ' value is left as it is.
                                    If var_chkCostos = True Then
                                        ' A cost source of 0 or less leaves CostAct and its
                                        ' batched flag untouched for this row.
                                        If costoAnt > 0 Then
                                            'convertir precio con IVA a sin iva
                                            If BDIvaCosto = "1" Then
                                                If Poliva = 0 Then
                                                    ' Tax is divided out when BDIvaCosto is "1" and
                                                    ' Poliva is 0. For example 10 × 36 = 360 with Piva
                                                    ' 16 gives 360 / 1.16 = 310.34. When Poliva is not 0
                                                    ' the value is only multiplied.
                                                    costoAct = costoAnt * factor / ((Piva / 100) + 1)
                                                Else
                                                    costoAct = costoAnt * factor
                                                End If
                                            Else
                                                costoAct = costoAnt * factor
                                            End If

                                            ' The flag is set before rounding, so a cost that
                                            ' rounds to zero still reaches the batched > 0 check
                                            ' with this flag on.
                                            ActlogCostoAct = 1
                                            ' FormatNumber rounds to the decimals picked in
                                            ' cmbRedondeo and returns text, which is parsed back
                                            ' into the Double. The stored value carries that
                                            ' rounding: 310.3448 with 2 decimals becomes 310.34.
                                            costoAct = FormatNumber(costoAct, CInt(cmbRedondeo.SelectedValue))
                                            ' In batched mode nothing is written here; the rounded
                                            ' costoAct waits for the fragment builder below.
                                            If ActSP_Chk = "0" Then
                                                If cmbTipo.SelectedValue = 1 Then
                                                    ' In immediate mode CostAct, CostAnt and CostPro all
                                                    ' get the new cost. The batched path writes CostPro
                                                    ' and CostAnt only when var_chkCostoPro and
                                                    ' var_chkCostoAnt are on.
                                                    BaseDatos.NonQuery("UPDATE SAPROD SET CostAct='" & Replace(costoAct, ",", ".") & "' ,CostAnt='" & Replace(costoAct, ",", ".") & "',CostPro='" & Replace(costoAct, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                Else
                                                    ' Services have a single Costo column.
                                                    BaseDatos.NonQuery("UPDATE SASERV Set Costo='" & Replace(costoAct, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                End If
                                            End If

                                        End If
                                    End If
                                    ' Precio1 follows the same steps as the cost but tests BDIva.
                                    ' With BDIva "1", Poliva 0, Piva 16 and rate 36, a column-7
                                    ' value of 5 gives 180 / 1.16 = 155.1724, which is stored as
                                    ' 155.17 with 2 decimals.
                                    If var_chkPrecio1 = True Then
                                        If PpRecio1I > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    Precio1Act = PpRecio1I * factor / ((Piva / 100) + 1)
                                                Else
                                                    Precio1Act = PpRecio1I * factor
                                                End If
                                            Else
                                                Precio1Act = PpRecio1I * factor
                                            End If

                                            ActlogPrecio1Act = 1
                                            ' Only the flag is set here; the batched path turns it
                                            ' into a PrecioI1 fragment carrying the grid value.
                                            If tienePreciosI = True Then
                                                ActlogPrecioI1I = 1
                                            End If

                                            Precio1Act = FormatNumber(Precio1Act, CInt(cmbRedondeo.SelectedValue))
                                            If ActSP_Chk = "0" Then
                                                If cmbTipo.SelectedValue = 1 Then
                                                    ' In immediate mode each field goes out as its own
                                                    ' UPDATE, so one row can mean several separate
                                                    ' statements against SAPROD.
                                                    BaseDatos.NonQuery("UPDATE SAPROD SET Precio1='" & Replace(Precio1Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                    If tienePreciosI = True Then
                                                        ' PrecioI1 gets the column 7 grid value as it
                                                        ' stands, not multiplied by the rate; only Precio1
                                                        ' holds the converted figure.
                                                        BaseDatos.NonQuery("UPDATE SAPROD SET PrecioI1='" & Replace(PpRecio1I, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                    End If

                                                    ' Every lot of the product receives the same
                                                    ' Precio1.
                                                    If chkLotes.Checked Then
                                                        ' SALOTE is filtered by CodProd only, so lots are
                                                        ' updated just on the product route; the services
                                                        ' branch below has no lot write.
                                                        BaseDatos.NonQuery("UPDATE SALOTE SET Precio1='" & Replace(Precio1Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                                    End If
                                                Else
                                                    BaseDatos.NonQuery("UPDATE SASERV SET Precio1='" & Replace(Precio1Act, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                    ' For services, PrecioI1 is written here without the
                                                    ' tienePreciosI test. Precio2 and Precio3 have no
                                                    ' PrecioI counterpart on the services route.
                                                    BaseDatos.NonQuery("UPDATE SASERV SET PrecioI1='" & Replace(PpRecio1I, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)

                                                End If
                                            End If
                                        End If

                                    End If
                                    ' Precio2 follows the same steps as Precio1, with column 8 as
                                    ' source and PrecioI2 as its unconverted counterpart.
                                    If var_chkPrecio2 = True Then
                                        If PpRecio2I > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    Precio2Act = PpRecio2I * factor / ((Piva / 100) + 1)
                                                Else
                                                    Precio2Act = PpRecio2I * factor
                                                End If
                                            Else
                                                Precio2Act = PpRecio2I * factor
                                            End If

                                            ActlogPrecio2Act = 1
                                            If tienePreciosI = True Then
                                                ActlogPrecioI2I = 1
                                            End If

                                            Precio2Act = FormatNumber(Precio2Act, CInt(cmbRedondeo.SelectedValue))
                                            If ActSP_Chk = "0" Then
                                                If cmbTipo.SelectedValue = 1 Then
                                                    BaseDatos.NonQuery("UPDATE SAPROD SET Precio2='" & Replace(Precio2Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                    If tienePreciosI = True Then
                                                        BaseDatos.NonQuery("UPDATE SAPROD SET PrecioI2='" & Replace(PpRecio2I, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                    End If

                                                    If chkLotes.Checked Then
                                                        BaseDatos.NonQuery("UPDATE SALOTE SET Precio2='" & Replace(Precio2Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                                    End If
                                                Else
                                                    ' On the services route only Precio2 is written.
                                                    BaseDatos.NonQuery("UPDATE SASERV SET Precio2='" & Replace(Precio2Act, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                End If
                                            End If
                                        End If
                                    End If
                                    ' Precio3 follows the same steps as Precio1, with column 9 as
                                    ' source and PrecioI3 as its unconverted counterpart.
                                    If var_chkPrecio3 = True Then
                                        If PpRecio3I > 0 Then

                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    Precio3Act = PpRecio3I * factor / ((Piva / 100) + 1)
                                                Else
                                                    Precio3Act = PpRecio3I * factor
                                                End If
                                            Else
                                                Precio3Act = PpRecio3I * factor
                                            End If

                                            ActlogPrecio3Act = 1
                                            If tienePreciosI = True Then
                                                ActlogPrecioI3I = 1
                                            End If

                                            Precio3Act = FormatNumber(Precio3Act, CInt(cmbRedondeo.SelectedValue))
                                            If ActSP_Chk = "0" Then
                                                If cmbTipo.SelectedValue = 1 Then
                                                    BaseDatos.NonQuery("UPDATE SAPROD SET Precio3='" & Replace(Precio3Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                    If tienePreciosI = True Then
                                                        BaseDatos.NonQuery("UPDATE SAPROD SET PrecioI3='" & Replace(PpRecio3I, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                    End If

                                                    If chkLotes.Checked Then
                                                        BaseDatos.NonQuery("UPDATE SALOTE SET Precio3='" & Replace(Precio3Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                                    End If
                                                Else
                                                    BaseDatos.NonQuery("UPDATE SASERV SET Precio3='" & Replace(Precio3Act, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                End If
                                            End If
                                        End If

                                    End If
                                    ' The unit prices are recalculated into their own source
                                    ' variables, so after this block PPrecioU no longer holds the
                                    ' grid value.
                                    If var_chkPrecioU1 = True Then
                                        If PPrecioU > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    ' PPrecioU is overwritten with the converted value,
                                                    ' so the lot update and the batched statement below
                                                    ' read the converted, rounded figure.
                                                    PPrecioU = PPrecioU * factor / ((Piva / 100) + 1)
                                                Else
                                                    PPrecioU = PPrecioU * factor
                                                End If
                                            Else
                                                PPrecioU = PPrecioU * factor
                                            End If

                                            ActlogPrecioU = 1
                                            PPrecioU = FormatNumber(PPrecioU, CInt(cmbRedondeo.SelectedValue))
                                            If ActSP_Chk = "0" Then
                                                ' There is no cmbTipo test here: this statement
                                                ' always targets SAPROD by CodProd. The batched path
                                                ' likewise puts PrecioU only into the SAPROD
                                                ' statement.
                                                BaseDatos.NonQuery("UPDATE SAPROD SET PrecioU='" & Replace(PPrecioU, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                If chkLotes.Checked Then
                                                    ' The lot column is PrecioU1 while the product
                                                    ' column is PrecioU; both receive the same rounded
                                                    ' value.
                                                    BaseDatos.NonQuery("UPDATE SALOTE SET PrecioU1='" & Replace(PPrecioU, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                                End If
                                            End If
                                        End If
                                    End If
                                    ' PrecioU2 follows the same steps as PrecioU with column 16
                                    ' and writes PrecioU2 in SAPROD and SALOTE.
                                    If var_chkPrecioU2 = True Then
                                        If PPrecioU2 > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    PPrecioU2 = PPrecioU2 * factor / ((Piva / 100) + 1)
                                                Else
                                                    PPrecioU2 = PPrecioU2 * factor
                                                End If
                                            Else
                                                PPrecioU2 = PPrecioU2 * factor
                                            End If
                                            ActlogPrecioU2 = 1
                                            PPrecioU2 = FormatNumber(PPrecioU2, CInt(cmbRedondeo.SelectedValue))
                                            If ActSP_Chk = "0" Then
                                                BaseDatos.NonQuery("UPDATE SAPROD SET PrecioU2='" & Replace(PPrecioU2, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                If chkLotes.Checked Then
                                                    BaseDatos.NonQuery("UPDATE SALOTE SET PrecioU2='" & Replace(PPrecioU2, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                                End If
                                            End If
                                        End If
                                    End If
                                    ' PrecioU3 follows the same steps as PrecioU with column 17
                                    ' and writes PrecioU3 in SAPROD and SALOTE.
                                    If var_chkPrecioU3 = True Then
                                        If PPrecioU3 > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    PPrecioU3 = PPrecioU3 * factor / ((Piva / 100) + 1)
                                                Else
                                                    PPrecioU3 = PPrecioU3 * factor
                                                End If
                                            Else
                                                PPrecioU3 = PPrecioU3 * factor
                                            End If
                                            ActlogPrecioU3 = 1
                                            PPrecioU3 = FormatNumber(PPrecioU3, CInt(cmbRedondeo.SelectedValue))
                                            If ActSP_Chk = "0" Then
                                                BaseDatos.NonQuery("UPDATE SAPROD SET PrecioU3='" & Replace(PPrecioU3, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                                If chkLotes.Checked Then
                                                    BaseDatos.NonQuery("UPDATE SALOTE SET PrecioU3='" & Replace(PPrecioU3, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                                End If

                                            End If
                                        End If
                                    End If

                                    ' The three offer values map to SAOFER.Respon '1' (column
                                    ' 18), '2' (column 20) and '3' (column 21). Offer amounts
                                    ' are recalculated in both modes, and the per-offer
                                    ' updates below run at once, whatever ActSP_Chk says.
                                    If chkOferta.Checked Then
                                        ' An offer source of 0 or less skips both the offer lookup
                                        ' and the fallback for Respon '1'.
                                        If PpOfertaB > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    PpOfertaB = PpOfertaB * factor / ((Piva / 100) + 1)
                                                Else
                                                    PpOfertaB = PpOfertaB * factor
                                                End If
                                            Else
                                                PpOfertaB = PpOfertaB * factor
                                            End If

                                            ' Offers use the same rounding as prices. With rate 36
                                            ' and BDIva not "1", a column-18 value of 2.5 becomes
                                            ' 90 and is written as '90'.
                                            PpOfertaB = FormatNumber(PpOfertaB, CInt(cmbRedondeo.SelectedValue))
                                            Dim Dtoferta As New DataTable
                                            ' Style 23 gives yyyy-mm-dd text, so the string
                                            ' comparison orders like dates, and offers that
                                            ' expire today are still included.
                                            Dim strOferta As String = "SELECT SAITEO.CodItem,SAOFER.NumeroD,CONVERT(varchar,SAOFER.FechaV,23) As FechaV,SAOFER.Respon as TipoPvp FROM SAOFER WITH (NOLOCK) INNER JOIN SAITEO ON (SAITEO.NumeroD=SAOFER.NumeroD)   WHERE SAITEO.CodItem = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND SAOFER.Respon = '1' AND SAITEO.TipoOfe=0 AND SAITEO.Medida=1 AND CONVERT(varchar,SAOFER.FechaV,23) >= CONVERT(varchar,GETDATE(),23) "
                                            ' Copy() returns a separate DataTable holding the same
                                            ' rows, and the loop below reads that table.
                                            Dtoferta = BaseDatos.HacerQuery(strOferta, CadenaConexSucursal).Copy()
                                            If Dtoferta.Rows.Count > 0 Then
                                                ' The UPDATE filters only by CodItem and NumeroD, so
                                                ' every line of the item in that offer document gets
                                                ' the amount, whatever its Medida. A NumeroD that
                                                ' appears twice in the result is simply updated
                                                ' twice with the same value.
                                                For x = 0 To Dtoferta.Rows.Count - 1
                                                    BaseDatos.NonQuery("UPDATE SAITEO SET Monto='" & Replace(PpOfertaB, ",", ".") & "' WHERE CodItem='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND NumeroD = '" & TextoSql(Dtoferta.Rows(x).Item("NumeroD")) & "'  ", CadenaConexSucursal)
                                                Next
                                            Else

                                                ' When the item has no current Respon '1' offer, the
                                                ' amount goes to every SAITEO line of the item with
                                                ' Medida 1, whatever its offer date. TipoOfe is 1
                                                ' for services and 0 for products. In batched mode
                                                ' this update is sent as the upofertaSaiteo
                                                ' statement. Only Respon '1' has this fallback; the
                                                ' other two offer values are dropped when no offer
                                                ' matches.
                                                ActlogOfer = 1
                                                If ActSP_Chk = "0" Then
                                                    ' The fallback picks TipoOfe 1 for services and 0
                                                    ' otherwise. The lookup above always requires
                                                    ' TipoOfe 0.
                                                    If cmbTipo.SelectedValue = 2 Then
                                                        BaseDatos.NonQuery("UPDATE SAITEO SET Monto='" & Replace(PpOfertaB, ",", ".") & "' WHERE CodItem='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND TipoOfe=1 AND Medida=1 ", CadenaConexSucursal)

                                                    Else
                                                        BaseDatos.NonQuery("UPDATE SAITEO SET Monto='" & Replace(PpOfertaB, ",", ".") & "' WHERE CodItem='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND TipoOfe=0 AND Medida=1 ", CadenaConexSucursal)

                                                    End If
                                                End If

                                            End If
                                        End If
                                        ' Respon '2' offers take the converted column-20 value.
                                        ' With no current Respon '2' offer, nothing is written for
                                        ' this value.
                                        If PpOfertaA > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    PpOfertaA = PpOfertaA * factor / ((Piva / 100) + 1)
                                                Else
                                                    PpOfertaA = PpOfertaA * factor
                                                End If
                                            Else
                                                PpOfertaA = PpOfertaA * factor
                                            End If

                                            PpOfertaA = FormatNumber(PpOfertaA, CInt(cmbRedondeo.SelectedValue))
                                            Dim Dtoferta As New DataTable
                                            Dim strOferta As String = "SELECT SAITEO.CodItem,SAOFER.NumeroD,CONVERT(varchar,SAOFER.FechaV,23) As FechaV,SAOFER.Respon as TipoPvp FROM SAOFER WITH (NOLOCK) INNER JOIN SAITEO ON (SAITEO.NumeroD=SAOFER.NumeroD)   WHERE SAITEO.CodItem = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND SAOFER.Respon = '2' AND SAITEO.TipoOfe=0 AND SAITEO.Medida=1 AND CONVERT(varchar,SAOFER.FechaV,23) >= CONVERT(varchar,GETDATE(),23) "
                                            ' Each offer block builds its own query and table,
                                            ' scoped to its If, so the three lookups do not share
                                            ' results.
                                            Dtoferta = BaseDatos.HacerQuery(strOferta, CadenaConexSucursal).Copy()
                                            If Dtoferta.Rows.Count > 0 Then
                                                For x = 0 To Dtoferta.Rows.Count - 1
                                                    BaseDatos.NonQuery("UPDATE SAITEO SET Monto='" & Replace(PpOfertaA, ",", ".") & "' WHERE CodItem='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND NumeroD = '" & TextoSql(Dtoferta.Rows(x).Item("NumeroD")) & "'  ", CadenaConexSucursal)
                                                Next
                                            End If
                                        End If

                                        ' Respon '3' offers take the converted column-21 value in
                                        ' the same way.
                                        If PpOferta > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    PpOferta = PpOferta * factor / ((Piva / 100) + 1)
                                                Else
                                                    PpOferta = PpOferta * factor
                                                End If
                                            Else
                                                PpOferta = PpOferta * factor
                                            End If

                                            PpOferta = FormatNumber(PpOferta, CInt(cmbRedondeo.SelectedValue))
                                            Dim Dtoferta As New DataTable
                                            Dim strOferta As String = "SELECT SAITEO.CodItem,SAOFER.NumeroD,CONVERT(varchar,SAOFER.FechaV,23) As FechaV,SAOFER.Respon as TipoPvp FROM SAOFER WITH (NOLOCK) INNER JOIN SAITEO ON (SAITEO.NumeroD=SAOFER.NumeroD)   WHERE SAITEO.CodItem = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND SAOFER.Respon = '3' AND SAITEO.TipoOfe=0 AND SAITEO.Medida=1 AND CONVERT(varchar,SAOFER.FechaV,23) >= CONVERT(varchar,GETDATE(),23) "
                                            Dtoferta = BaseDatos.HacerQuery(strOferta, CadenaConexSucursal).Copy()
                                            If Dtoferta.Rows.Count > 0 Then
                                                For x = 0 To Dtoferta.Rows.Count - 1
                                                    BaseDatos.NonQuery("UPDATE SAITEO SET Monto='" & Replace(PpOferta, ",", ".") & "' WHERE CodItem='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND NumeroD = '" & TextoSql(Dtoferta.Rows(x).Item("NumeroD")) & "'  ", CadenaConexSucursal)
                                                Next
                                            End If
                                        End If

                                    End If

                                    ' These statement strings are declared inside the row body, so
                                    ' they start empty for every row; only the batched path fills
                                    ' them.
                                    Dim cadupdate As String = ""
                                    Dim upamaqarsaprod As String = ""
                                    Dim upoliquidolote As String = ""
                                    Dim upofertaSaiteo As String = ""
                                    ' Batched mode: each recalculated field becomes one
                                    ' "Column = 'value'" fragment, and all statements for the
                                    ' row go out in a single call at the end.
                                    If ActSP_Chk = "1" Then
                                        ' Cadcoma1 tracks commas for the SAPROD and SASERV
                                        ' statement and Cadcoma2 for the SALOTE statement. Both
                                        ' start empty for each row.
                                        Dim Cadcoma1 As String = ""
                                        Dim Cadcoma2 As String = ""
                                        ' CadPrecioCd carries the SASERV Costo fragment, and the
                                        ' other Cad strings carry the SAPROD fragments.
                                        ' CadPrecioUL1 to CadpPrecioUL3 and CadPreciosL hold the
                                        ' lot fragments.
                                        Dim CadCostoAct As String = ""
                                        Dim CadCostoPro As String = ""
                                        Dim CadCostoAnt As String = ""
                                        Dim CadPrecioCd As String = ""
                                        Dim CadPrecio1 As String = ""
                                        Dim CadPrecio2 As String = ""
                                        Dim CadPrecio3 As String = ""
                                        Dim CadPrecioU As String = ""
                                        Dim CadPrecioU2 As String = ""
                                        Dim CadPrecioU3 As String = ""
                                        Dim CadPrecioUL1 As String = ""
                                        Dim CadPrecioUL2 As String = ""
                                        Dim CadpPrecioUL3 As String = ""
                                        Dim CadPrecios1 As String = ""
                                        Dim CadPrecios2 As String = ""
                                        Dim CadPrecios3 As String = ""
                                        ' Cadcoma1 stays empty until a fragment is emitted,
                                        ' then turns to ",", and each later fragment is
                                        ' prefixed with it. With only Precio1 and Precio3 the
                                        ' result is " Precio1 = '5.5', Precio3 = '7'". CostAct
                                        ' and Costo take the same first position, one per
                                        ' table, so the comma that follows either one is
                                        ' right.
                                        If ActlogCostoAct = 1 Then
                                            ' A cost that rounded to zero (0.004 with 2
                                            ' decimals) is left out instead of being written as
                                            ' 0. The same > 0 test drops prices that rounded to
                                            ' zero.
                                            If costoAct > 0 Then
                                                Cadcoma1 = ","
                                                CadCostoAct = " CostAct = '" & Replace(costoAct, ",", ".") & "'"

                                                CadPrecioCd = " Costo = '" & Replace(costoAct, ",", ".") & "'"
                                            Else
                                                Cadcoma1 = ""
                                                CadCostoAct = ""
                                                CadPrecioCd = ""
                                            End If
                                        Else
                                            Cadcoma1 = ""
                                            CadCostoAct = ""
                                            CadPrecioCd = ""
                                        End If
                                        ' CostPro reuses the new cost. With a cost of 310.34 and
                                        ' both options on, the text so far is " CostAct =
                                        ' '310.34', CostPro = '310.34'".
                                        If var_chkCostoPro = True Then
                                            If ActlogCostoAct = 1 And costoAct > 0 Then
                                                CadCostoPro = Cadcoma1 & " CostPro = '" & Replace(costoAct, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadCostoPro = ""
                                            End If
                                        Else
                                            CadCostoPro = ""
                                        End If

                                        ' CostAnt also gets the new cost when its option is on,
                                        ' again after whatever fragments came before it.
                                        If var_chkCostoAnt = True Then
                                            If ActlogCostoAct = 1 And costoAct > 0 Then
                                                CadCostoAnt = Cadcoma1 & " CostAnt = '" & Replace(costoAct, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadCostoAnt = ""
                                            End If
                                        Else
                                            CadCostoAnt = ""
                                        End If
                                        ' Precio1Act is read only with its flag on, so the value
                                        ' is the one computed for this row.
                                        If ActlogPrecio1Act = 1 Then
                                            If Precio1Act > 0 Then
                                                CadPrecio1 = Cadcoma1 & " Precio1 = '" & Replace(Precio1Act, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecio1 = ""
                                            End If
                                        Else
                                            CadPrecio1 = ""
                                        End If
                                        If ActlogPrecio2Act = 1 Then
                                            If Precio2Act > 0 Then
                                                CadPrecio2 = Cadcoma1 & " Precio2 = '" & Replace(Precio2Act, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecio2 = ""
                                            End If
                                        Else
                                            CadPrecio2 = ""
                                        End If
                                        If ActlogPrecio3Act = 1 Then
                                            If Precio3Act > 0 Then
                                                CadPrecio3 = Cadcoma1 & " Precio3 = '" & Replace(Precio3Act, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecio3 = ""
                                            End If
                                        Else
                                            CadPrecio3 = ""
                                        End If
                                        If ActlogPrecioU = 1 Then
                                            If PPrecioU > 0 Then
                                                CadPrecioU = Cadcoma1 & " PrecioU = '" & Replace(PPrecioU, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecioU = ""
                                            End If
                                        Else
                                            CadPrecioU = ""
                                        End If
                                        If ActlogPrecioU2 = 1 Then
                                            If PPrecioU2 > 0 Then
                                                CadPrecioU2 = Cadcoma1 & " PrecioU2 = '" & Replace(PPrecioU2, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecioU2 = ""
                                            End If
                                        Else
                                            CadPrecioU2 = ""
                                        End If
                                        If ActlogPrecioU3 = 1 Then
                                            If PPrecioU3 > 0 Then
                                                CadPrecioU3 = Cadcoma1 & " PrecioU3 = '" & Replace(PPrecioU3, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecioU3 = ""
                                            End If
                                        Else
                                            CadPrecioU3 = ""
                                        End If
                                        ' The PrecioI fragments carry the unconverted grid values,
                                        ' as in immediate mode, and they are also placed in the
                                        ' SASERV statement.
                                        If ActlogPrecioI1I = 1 Then
                                            If PpRecio1I > 0 Then
                                                CadPrecios1 = Cadcoma1 & " PrecioI1 = '" & Replace(PpRecio1I, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecios1 = ""
                                            End If
                                        Else
                                            CadPrecios1 = ""
                                        End If

                                        If ActlogPrecioI2I = 1 Then
                                            If PpRecio2I > 0 Then
                                                CadPrecios2 = Cadcoma1 & " PrecioI2 = '" & Replace(PpRecio2I, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecios2 = ""
                                            End If
                                        Else
                                            CadPrecios2 = ""
                                        End If
                                        If ActlogPrecioI3I = 1 Then
                                            If PpRecio3I > 0 Then
                                                CadPrecios3 = Cadcoma1 & " PrecioI3 = '" & Replace(PpRecio3I, ",", ".") & "'"
                                                Cadcoma1 = ","
                                            Else
                                                CadPrecios3 = ""
                                            End If
                                        Else
                                            CadPrecios3 = ""
                                        End If
                                        ' Lot fragments go to a separate SALOTE statement, so
                                        ' they track their own comma in Cadcoma2.
                                        If ActlogLote = 1 Then
                                            ' Lot unit prices need both the lot option and the
                                            ' matching unit-price flag, so a lot never gets a unit
                                            ' price that the product statement did not also
                                            ' receive.
                                            If ActlogPrecioU = 1 And PPrecioU > 0 Then
                                                CadPrecioUL1 = Cadcoma2 & " PrecioU1 = '" & Replace(PPrecioU, ",", ".") & "'"
                                                Cadcoma2 = ","

                                            Else
                                                CadPrecioUL1 = ""
                                            End If

                                            If ActlogPrecioU2 = 1 And PPrecioU2 > 0 Then
                                                CadPrecioUL2 = Cadcoma2 & " PrecioU2 = '" & Replace(PPrecioU2, ",", ".") & "'"
                                                Cadcoma2 = ","
                                            Else
                                                CadPrecioUL2 = ""
                                            End If

                                            If ActlogPrecioU3 = 1 And PPrecioU3 > 0 Then
                                                CadpPrecioUL3 = Cadcoma2 & " PrecioU3 = '" & Replace(PPrecioU3, ",", ".") & "'"
                                                Cadcoma2 = ","
                                            Else
                                                CadpPrecioUL3 = ""
                                            End If

                                            ' Lot Precio1 to Precio3 fragments are added only on
                                            ' the product route (Actlogda10), after any unit-price
                                            ' fragments.
                                            Dim CadPreciosL As String = ""
                                            If Actlogda10 = 1 And ActlogPrecio1Act = 1 And Precio1Act > 0 Then
                                                CadPreciosL = CadPreciosL & Cadcoma2 & " Precio1 = '" & Replace(Precio1Act, ",", ".") & "'"
                                                Cadcoma2 = ","
                                            End If
                                            If Actlogda10 = 1 And ActlogPrecio2Act = 1 And Precio2Act > 0 Then
                                                CadPreciosL = CadPreciosL & Cadcoma2 & " Precio2 = '" & Replace(Precio2Act, ",", ".") & "'"
                                                Cadcoma2 = ","
                                            End If
                                            If Actlogda10 = 1 And ActlogPrecio3Act = 1 And Precio3Act > 0 Then
                                                CadPreciosL = CadPreciosL & Cadcoma2 & " Precio3 = '" & Replace(Precio3Act, ",", ".") & "'"
                                                Cadcoma2 = ","
                                            End If

                                            ' The statement is built only when there is at least
                                            ' one fragment, so an empty SET is never produced.
                                            If CadPrecioUL1 <> "" Or CadPrecioUL2 <> "" Or CadpPrecioUL3 <> "" Or CadPreciosL <> "" Then

                                                ' With PrecioU 12.5 and Precio1 155.17 the lot
                                                ' statement reads "UPDATE SALOTE SET  PrecioU1 =
                                                ' '12.5', Precio1 = '155.17'  WHERE CodProd = '...'
                                                ' ;". On the services route the PrecioU fragments
                                                ' alone can still build it, keyed by CodProd.
                                                upoliquidolote = "UPDATE SALOTE SET " & CadPrecioUL1 & CadPrecioUL2 & CadpPrecioUL3 & CadPreciosL & "  WHERE CodProd = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ;"

                                            End If
                                        End If

                                        ' This needs at least one fragment for the table in
                                        ' use. CostAct, CostPro, CostAnt and the unit prices
                                        ' exist only in the SAPROD statement, and Costo only
                                        ' in the SASERV one.
                                        If Actlogda10 = 1 And (CadCostoAct <> "" Or CadCostoPro <> "" Or CadCostoAnt <> "" Or CadPrecio1 <> "" Or CadPrecio2 <> "" Or CadPrecio3 <> "" Or CadPrecioU <> "" Or CadPrecioU2 <> "" Or CadPrecioU3 <> "" Or CadPrecios1 <> "" Or CadPrecios2 <> "" Or CadPrecios3 <> "") Then
                                            ' Fragments are joined in a fixed order: costs, then
                                            ' Precio1 to Precio3, then unit prices, then PrecioI1
                                            ' to PrecioI3. This order matches the comma chaining
                                            ' above.
                                            cadupdate = "UPDATE SAPROD SET " & CadCostoAct & CadCostoPro & CadCostoAnt & CadPrecio1 & CadPrecio2 & CadPrecio3 & CadPrecioU & CadPrecioU2 & CadPrecioU3 & CadPrecios1 & CadPrecios2 & CadPrecios3 & "  WHERE CodProd = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                            ' factor is already known to be positive inside this
                                            ' block, so the stamp is always built together with
                                            ' the main statement. A batched row with no fragments
                                            ' for its table therefore gets no stamp and is not
                                            ' counted.
                                            If factor > 0 Then
                                                upamaqarsaprod = "UPDATE SAPROD_10 SET Dolar= '" & Replace(factor, ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodProd = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                            End If
                                            ' The fallback statement is added only when no current
                                            ' Respon '1' offer matched and the converted amount is
                                            ' positive. It uses TipoOfe '0' for products.
                                            If ActlogOfer = 1 Then
                                                If PpOfertaB > 0 Then
                                                    upofertaSaiteo = "UPDATE SAITEO SET Monto = '" & Replace(PpOfertaB, ",", ".") & "'  WHERE CodItem = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND TipoOfe='0' AND Medida='1' ;"
                                                End If

                                            End If
                                        ElseIf Actlogspr = 1 And (CadPrecioCd <> "" Or CadPrecio1 <> "" Or CadPrecio2 <> "" Or CadPrecio3 <> "" Or CadPrecios1 <> "" Or CadPrecios2 <> "" Or CadPrecios3 <> "") Then
                                            cadupdate = "UPDATE SASERV SET " & CadPrecioCd & CadPrecio1 & CadPrecio2 & CadPrecio3 & CadPrecios1 & CadPrecios2 & CadPrecios3 & " WHERE CodServ = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                            If factor > 0 Then
                                                upamaqarsaprod = "UPDATE SASERV_10 SET Dolar= '" & Replace(factor, ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodServ = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                            End If
                                            If ActlogOfer = 1 Then
                                                If PpOfertaB > 0 Then
                                                    ' On the services route the fallback uses TipoOfe
                                                    ' '1'.
                                                    upofertaSaiteo = "UPDATE SAITEO SET Monto = '" & Replace(PpOfertaB, ",", ".") & "'  WHERE CodItem = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' AND TipoOfe='1' AND Medida='1' ;"
                                                End If
                                            End If

                                        End If

                                        ' Each statement ends in ";", so the joined text is
                                        ' one batch: main table, rate stamp, lots, then the
                                        ' offer fallback. Lot and offer statements are sent
                                        ' only together with a main-table or stamp statement.
                                        If cadupdate <> "" Or upamaqarsaprod <> "" Then
                                            ' A new SP_Ds_UpdateSaprodSaserv is created for each
                                            ' row. Sp_SQLQry takes the joined text, Sp_Query's
                                            ' True or False decides between counting and stopping,
                                            ' and errormensaje supplies the warning text.
                                            Dim sp_queryall As New SP_Ds_UpdateSaprodSaserv()
                                            sp_queryall.Sp_SQLQry = cadupdate & upamaqarsaprod & upoliquidolote & upofertaSaiteo
                                            If sp_queryall.Sp_Query Then
                                                ' ActLog counts rows whose batch succeeded.
                                                ActLog = ActLog + 1
                                            Else
                                                MessageBox.Show(sp_queryall.errormensaje, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                                                ' Exit Sub stops at this row. Earlier rows and the
                                                ' rate, card and history writes stay in place, and
                                                ' the grid keeps its rows. The quote, CxC and CxP
                                                ' passes and the closing count do not run.
                                                Exit Sub
                                            End If
                                        End If
                                    End If

                                Else

                                    ' This branch does not check ActSP_Chk; every write goes
                                    ' out at once.
                                    If var_chkCostos = True Then
                                        ' Pcosto (column 2) is the cost source here; costoAnt is
                                        ' not read in this branch.
                                        If Pcosto > 0 Then
                                            If BDIvaCosto = "1" Then
                                                If Poliva = 0 Then
                                                    ' Tax removal follows the same BDIvaCosto and Poliva
                                                    ' rules as in the VES branch.
                                                    costoAct = Pcosto * factor / ((Piva / 100) + 1)
                                                Else
                                                    costoAct = Pcosto * factor
                                                End If
                                            Else
                                                costoAct = Pcosto * factor
                                            End If

                                            ' Any cmbTipo value other than 1 writes to SASERV_10.
                                            If cmbTipo.SelectedValue = 1 Then
                                                ' Cost and prices in this branch are not passed
                                                ' through FormatNumber, so the full Double reaches
                                                ' the database.
                                                BaseDatos.NonQuery("UPDATE SAPROD_10 SET Costodolar='" & Replace(costoAct, ",", ".") & "'  WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            Else
                                                BaseDatos.NonQuery("UPDATE SASERV_10 SET Costodolar='" & Replace(costoAct, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            End If
                                        End If
                                    End If
                                    ' Precio1Ant (column 3) is the source here. With rate 36 and
                                    ' BDIva not "1", a value of 5 becomes 180, which is stored as
                                    ' '180' in Pvpdolar1.
                                    If var_chkPrecio1 = True Then
                                        If Precio1Ant > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    Precio1Act = Precio1Ant * factor / ((Piva / 100) + 1)
                                                Else
                                                    Precio1Act = Precio1Ant * factor
                                                End If
                                            Else
                                                Precio1Act = Precio1Ant * factor
                                            End If

                                            If cmbTipo.SelectedValue = 1 Then
                                                BaseDatos.NonQuery("UPDATE SAPROD_10 SET Pvpdolar1='" & Replace(Precio1Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            Else
                                                BaseDatos.NonQuery("UPDATE SASERV_10 SET Pvpdolar1='" & Replace(Precio1Act, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            End If
                                        End If
                                    End If
                                    ' Column 4 feeds Pvpdolar2 with the same formula.
                                    If var_chkPrecio2 = True Then
                                        If Precio2Ant > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    Precio2Act = Precio2Ant * factor / ((Piva / 100) + 1)
                                                Else
                                                    Precio2Act = Precio2Ant * factor
                                                End If
                                            Else
                                                Precio2Act = Precio2Ant * factor
                                            End If

                                            If cmbTipo.SelectedValue = 1 Then
                                                BaseDatos.NonQuery("UPDATE SAPROD_10 SET Pvpdolar2='" & Replace(Precio2Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            Else
                                                BaseDatos.NonQuery("UPDATE SASERV_10 SET Pvpdolar2='" & Replace(Precio2Act, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            End If
                                        End If
                                    End If
                                    ' Column 5 feeds Pvpdolar3 with the same formula.
                                    If var_chkPrecio3 = True Then
                                        If Precio3Ant > 0 Then
                                            If BDIva = "1" Then
                                                If Poliva = 0 Then
                                                    Precio3Act = Precio3Ant * factor / ((Piva / 100) + 1)
                                                Else
                                                    Precio3Act = Precio3Ant * factor
                                                End If
                                            Else
                                                Precio3Act = Precio3Ant * factor
                                            End If

                                            If cmbTipo.SelectedValue = 1 Then
                                                BaseDatos.NonQuery("UPDATE SAPROD_10 SET Pvpdolar3='" & Replace(Precio3Act, ",", ".") & "' WHERE CodProd='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            Else
                                                BaseDatos.NonQuery("UPDATE SASERV_10 SET Pvpdolar3='" & Replace(Precio3Act, ",", ".") & "'  WHERE CodServ='" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                            End If
                                        End If
                                    End If

                                    ' This runs for every row that reaches this branch, even
                                    ' when no price was written, and the row is counted.
                                    If cmbTipo.SelectedValue = 1 Then
                                        BaseDatos.NonQuery("UPDATE SAPROD_10 SET Dolar= '" & Replace(factor, ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodProd = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                    Else
                                        BaseDatos.NonQuery("UPDATE SASERV_10 SET Dolar= '" & Replace(factor, ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodServ = '" & TextoSql(DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                                    End If
                                    ActLog = ActLog + 1

                                End If
                            End If
                        End If

                        ' The label shows the 1-based number of the row just passed, not a
                        ' percentage. Refresh repaints it while the loop keeps the UI thread busy.
                        lblPorcentaje.Text = i + 1
                        lblPorcentaje.Refresh()
                    Next
                    ' The cursor returns to Default only here, after the last row has been
                    ' handled.
                    Cursor.Current = Cursors.Default
                    ' The grid is emptied, so another update needs the items loaded again.
                    DataGridView1.Rows.Clear()
                    ' Resetting lblTotalRegistros and lblPorcentaje to 0 matches the cleared grid.
                    lblTotalRegistros.Text = 0
                    ' Lowering Maximum to 0 also pulls the bar's Value down to 0, which empties
                    ' the bar.
                    ProgressBar1.Maximum = 0
                    lblPorcentaje.Text = "0"
                    lblPorcentaje.Refresh()

                    ' ActPresuChk, ActSAACXC and ActSAACXP are tested independently. Any
                    ' combination of the three passes can run, always in the order quotes, CxC,
                    ' CxP.
                    If ActPresuChk = "1" Then

                        ' These five triggers stay disabled for the quote pass and are enabled
                        ' again only after its dialog closes.
                        BaseDatos.NonQuery("DISABLE TRIGGER TGR_DsDashSaFact ON SAFACT", CadenaConexSucursal)
                        BaseDatos.NonQuery("DISABLE TRIGGER TGR_DsDashSaItemFac ON SAITEMFAC", CadenaConexSucursal)

                        BaseDatos.NonQuery("DISABLE TRIGGER TGR_DsDalmeNia_Safact ON SAFACT", CadenaConexSucursal)
                        BaseDatos.NonQuery("DISABLE TRIGGER TGR_Ds_DalmeNia_SaFact ON SAFACT", CadenaConexSucursal)
                        BaseDatos.NonQuery("DISABLE TRIGGER TGR_Ds_DalmeNia_SaItemFac ON SAITEMFAC", CadenaConexSucursal)


                        ' TasaAct is set to the applied rate before each pass's dialog opens.
                        ' valorf picks the pass: 0 for quotes, 1 for CxC, 2 for PAYables, as
                        ' the labels show.
                        TasaAct = factor
                        ' Each pass gets its own frmEspera, set up through valorf and its lblAct
                        ' label before ShowDialog is called.
                        Dim esy As New frmEspera

                        esy.valorf = 0
                        esy.lblAct.Text = "Actualizando Presupuestos,Pedidos y Documentos en Espera"
                        esy.lblAct.ForeColor = Color.LimeGreen

                        ' ShowDialog blocks until frmEspera closes, so the passes run one
                        ' after another and the ENABLE statements run after this one ends.
                        esy.ShowDialog()

                        ' The triggers are enabled again in the same order they were disabled.
                        BaseDatos.NonQuery("ENABLE TRIGGER TGR_DsDashSaFact ON SAFACT", CadenaConexSucursal)
                        BaseDatos.NonQuery("ENABLE TRIGGER TGR_DsDashSaItemFac ON SAITEMFAC", CadenaConexSucursal)
                        BaseDatos.NonQuery("ENABLE TRIGGER TGR_DsDalmeNia_Safact ON SAFACT", CadenaConexSucursal)
                        BaseDatos.NonQuery("ENABLE TRIGGER TGR_Ds_DalmeNia_SaFact ON SAFACT", CadenaConexSucursal)
                        BaseDatos.NonQuery("ENABLE TRIGGER TGR_Ds_DalmeNia_SaItemFac ON SAITEMFAC", CadenaConexSucursal)


                    End If

                    ' The CxC pass runs with no triggers disabled.
                    If ActSAACXC = "1" Then

                        TasaAct = factor
                        Dim esy As New frmEspera
                        esy.valorf = 1
                        esy.lblAct.Text = "Actualizando las Cuentas por Cobrar ( CxC )"
                        esy.lblAct.ForeColor = Color.Orange
                        esy.ShowDialog()
                    End If

                    ' The CxP dialog opens only after any CxC dialog has closed, because
                    ' ShowDialog blocks until its form closes.
                    If ActSAACXP = "1" Then

                        TasaAct = factor
                        Dim esx As New frmEspera
                        esx.valorf = 2
                        esx.lblAct.Text = "Actualizando las Cuentas por Pagar  ( CxP )"
                        esx.lblAct.ForeColor = Color.DarkViolet
                        esx.ShowDialog()
                    End If

                    ' NumFilas includes unchecked and skipped rows.
                    MessageBox.Show("Se actualizarón: (" & ActLog & ") de (" & NumFilas & ") Registros.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Else
                    ' Reached when the parsed rate is 0 or negative. The rate check comes before
                    ' every database write, so nothing has been written at this point.
                    MessageBox.Show("El valor de la Tasa debe ser Mayor a Cero (0). Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                End If
            Else
                ' Rows.Count is 0 here, so the rate is not even parsed and no rate, card or
                ' history write happens.
                MessageBox.Show("No hay items para actualizar. Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)

            End If


        End If

    End Sub

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a '...' SQL literal: a'b becomes a''b.
    ''' Nothing and DBNull both convert to an empty string.
    ''' </summary>
    Private Shared Function TextoSql(valor As Object) As String
        ' Replace doubles each single quote; text without quotes comes back unchanged.
        Return Replace(Convert.ToString(valor), "'", "''")
    End Function

End Class
