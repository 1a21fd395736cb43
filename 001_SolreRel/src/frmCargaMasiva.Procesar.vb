Imports System.IO

Partial Public Class frmCargaMasiva
    Inherits Form

    ''' <summary>
    ''' Loads every row of DataGridView1 into the branch database as a product or a service. It
    ''' first checks the selections, then writes text backups of SAPROD_10 and SASERV_10, and can
    ''' open an inventory operation header. Each row then has its prices recalculated for both
    ''' currencies before its main record and its _10 companion record are created or updated. Every
    ''' statement goes through BaseDatos against CadenaConexSucursal, one at a time, and the
    ''' progress labels are updated after each row.
    ''' </summary>
    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click
        ' The wait cursor is set before validation. The two error branches that use Exit Sub
        ' return before the reset at the end of the method. The empty-grid branch falls through to
        ' that reset.
        Cursor.Current = Cursors.WaitCursor

        ' The guards run in this order: the grid must have rows, a company must be selected
        ' (SelectedValue above 0), and for type 1 a deposit must be chosen. Each failure shows a
        ' message and returns before any file or table is written.
        If DataGridView1.Rows.Count > 0 Then
            If cmbEmpresa.SelectedValue > 0 Then
                ' `And` evaluates both operands. The deposit is checked only when the type combo's
                ' value is 1, which is the product path below. With any other type an empty
                ' deposit passes, and CodUbic then holds whatever Convert.ToString makes of the
                ' combo's SelectedValue.
                If cmbDeposito.Text = "" And cmbTipo.SelectedValue = 1 Then
                    MessageBox.Show("Debe seleccionar un Depósito.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If


                ' Backups go into a Backup folder under the process's current working directory,
                ' which is created the first time it is missing. Environment.CurrentDirectory is
                ' the working directory, not necessarily the folder of the executable.
                If Not Directory.Exists(Environment.CurrentDirectory & "\Backup") Then
                    My.Computer.FileSystem.CreateDirectory(Environment.CurrentDirectory & "\Backup")
                End If


                '********* Respaldando Precios de los productos a Actualizar ************

                Dim Dt3 As New DataTable
                ' The whole SAPROD_10 table is read, not only the codes in the grid. The file is
                ' therefore a full snapshot of every product's _10 prices, taken before any row of
                ' this run is touched. If the table has no rows, no file is created.
                Dt3 = BaseDatos.HacerQuery("SELECT * FROM SAPROD_10 ", CadenaConexSucursal)
                If Dt3.Rows.Count > 0 Then

                    ' The name joins the selected company value and a 14-digit stamp in day,
                    ' month, year, hour, minute, second order, for example Id_3_SAPROD_10_
                    ' followed by those digits and .txt. StreamWriter(path) overwrites an existing
                    ' file, so two runs within the same second for the same company would write to
                    ' the same name.
                    Dim RutaData4 As String = Environment.CurrentDirectory & "\Backup\Id_" & cmbEmpresa.SelectedValue & "_SAPROD_10_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
                    Dim sw4 As New StreamWriter(RutaData4)


                    For I = 0 To Dt3.Rows.Count - 1

                        ' Each line holds twelve semicolon-separated fields in a fixed order, from
                        ' CodProd through the three unit prices to PrecioOferta. Values are
                        ' concatenated with the current culture's formatting, so a decimal comma
                        ' stays a comma here, and a reader must split on semicolons only.
                        sw4.WriteLine(Dt3.Rows(I).Item("CodProd") & ";" & Dt3.Rows(I).Item("Dolar") & ";" & Dt3.Rows(I).Item("Pvpdolar1") & ";" & Dt3.Rows(I).Item("Pvpdolar2") & ";" & Dt3.Rows(I).Item("Pvpdolar3") & ";" & Dt3.Rows(I).Item("Costodolar") & ";" & Dt3.Rows(I).Item("Fecha") & ";" & Dt3.Rows(I).Item("CodUsua") & ";" & Dt3.Rows(I).Item("PvpdolarU1") & ";" & Dt3.Rows(I).Item("PvpdolarU2") & ";" & Dt3.Rows(I).Item("PvpdolarU3") & ";" & Dt3.Rows(I).Item("PrecioOferta"))
                    Next
                    ' Close also flushes. The file is released here, before the service backup
                    ' starts and before any table is modified.
                    sw4.Flush()
                    sw4.Close()

                End If


                Dim Dt4 As New DataTable
                ' This repeats the same snapshot for the whole SASERV_10 table, again before any
                ' change is made.
                Dt4 = BaseDatos.HacerQuery("SELECT * FROM SASERV_10 ", CadenaConexSucursal)
                If Dt4.Rows.Count > 0 Then

                    ' Now is read again for this name, so its stamp can differ by a second from
                    ' the product backup taken just before.
                    Dim RutaData3 As String = Environment.CurrentDirectory & "\Backup\Id_" & cmbEmpresa.SelectedValue & "_SASERV_10_" & Format(Now, "ddMMyyyyHHmmss") & ".txt"
                    Dim sw3 As New StreamWriter(RutaData3)


                    For I = 0 To Dt4.Rows.Count - 1

                        ' Service lines carry nine fields: CodServ, Dolar, the three Pvpdolar
                        ' prices, Costodolar, Fecha, CodUsua and PrecioOferta. They have no
                        ' unit-price fields.
                        sw3.WriteLine(Dt4.Rows(I).Item("CodServ") & ";" & Dt4.Rows(I).Item("Dolar") & ";" & Dt4.Rows(I).Item("Pvpdolar1") & ";" & Dt4.Rows(I).Item("Pvpdolar2") & ";" & Dt4.Rows(I).Item("Pvpdolar3") & ";" & Dt4.Rows(I).Item("Costodolar") & ";" & Dt4.Rows(I).Item("Fecha") & ";" & Dt4.Rows(I).Item("CodUsua") & ";" & Dt4.Rows(I).Item("PrecioOferta"))
                    Next
                    sw3.Flush()
                    sw3.Close()

                End If


                Dim CodProd As String = ""
                Dim CodTaxs As String = ""
                Dim Refere As String = ""
                Dim Instancia As Integer = 0
                ' The deposit is fixed for the whole run. Every new product's SAEXIS row and every
                ' inventory-operation line uses this one CodUbic.
                Dim CodUbic As String = Convert.ToString(cmbDeposito.SelectedValue)
                Dim Descrip1 As String = ""
                Dim Descrip2 As String = ""
                Dim Descrip3 As String = ""
                Dim Marca As String = ""
                Dim Unidad As String = ""
                Dim UnidT As String = ""
                Dim CostoBs As Double = 0
                Dim PrecioBs1 As Double = 0
                Dim PrecioBs2 As Double = 0
                Dim PrecioBs3 As Double = 0
                Dim PrecioUBs1 As Double = 0
                Dim PrecioUBs2 As Double = 0
                Dim PrecioUBs3 As Double = 0
                Dim Costo As Double = 0
                Dim Precio1 As Double = 0
                Dim Precio2 As Double = 0
                Dim Precio3 As Double = 0
                Dim PrecioU1 As Double = 0
                Dim PrecioU2 As Double = 0
                Dim PrecioU3 As Double = 0
                Dim CostoI As Double = 0
                Dim PrecioI1 As Double = 0
                Dim PrecioI2 As Double = 0
                Dim PrecioI3 As Double = 0
                Dim PrecioUI1 As Double = 0
                Dim PrecioUI2 As Double = 0
                Dim PrecioUI3 As Double = 0
                Dim Existen As Double = 0
                Dim PrecioOferta1 As Double = 0
                Dim PrecioOferta2 As Double = 0
                Dim PrecioOferta3 As Double = 0
                Dim Exento As Integer = 0
                ' TasaIva is reassigned only on taxable rows, so on an exempt row it still holds
                ' the previous row's rate. That leftover value is not read, because every
                ' rate-dependent step first checks Exento = 0.
                Dim TasaIva As Double = 0

                ' The factor is read once per run and applied to every row. It is also stored as
                ' the Dolar column of every _10 record written below.
                Dim FactorBs As Double = BuscarFactorSaint(CadenaConexSucursal)
                Dim Contador As Integer = 0
                Dim Contador2 As Integer = 0

                ' "0" stands in until an operation is opened. It reaches SAITEMOPI only when
                ' chkOpeI is checked, and by then it has been replaced by the real number.
                Dim CorrelativoOpI As String = "0"
                If chkOpeI.Checked = True Then
                    ' The number comes from BuscarCorrelativo for PrxOpIEsp and is left-padded
                    ' with zeros to lencorrel characters. For example, 125 with lencorrel 8
                    ' becomes 00000125.
                    CorrelativoOpI = BuscarCorrelativo("PrxOpIEsp", CadenaConexSucursal)
                    CorrelativoOpI = CorrelativoOpI.PadLeft(lencorrel, "0")
                    ' The header is inserted with Monto 0, the fixed branch code and both dates
                    ' set to GETDATE(). Nothing later in this method changes its Monto.
                    BaseDatos.NonQuery("INSERT INTO SAOPEI (CodSucu,TipoOpI,NumeroD,CodEsta,CodUsua,CodUbic,Signo,FechaT,FechaE,Autori,Respon,Monto) VALUES ('00000','R','" & CorrelativoOpI & "','SolreRel','" & CodUsua & "','" & CodUbic & "','0',GETDATE(),GETDATE(),'" & UsuarioSaint & "','" & UsuarioSaint & "','0' ) ", CadenaConexSucursal)
                    ' The counter is incremented only after the header insert, so the number just
                    ' read is the one used by this operation and by all of its item lines.
                    BaseDatos.NonQuery("UPDATE SACORRELSIS SET ValueInt = ValueInt+1 WHERE FieldName='PrxOpIEsp' ", CadenaConexSucursal)
                End If

                ProgressBar1.Minimum = 0
                ' Maximum equals the number of grid rows and Value is set to i + 1 at the end of
                ' each row, so the bar reaches exactly Maximum on the last row.
                ProgressBar1.Maximum = DataGridView1.Rows.Count


                Dim k As Integer = 0
                ' The panel is shown before the loop. The loop runs on the UI thread, so its
                ' labels are refreshed explicitly on every row; without that they would not
                ' repaint until the handler returns.
                panelActualizando.Visible = True


                ' Columns are read by position. 0 is the code, 1 the reference, 2 the instance, 3
                ' to 5 the descriptions, 6 the brand, 7 the unit and 8 the tax code. 9 is the
                ' cost, 10 to 12 the prices, 13 to 15 the unit prices, 16 the existence and 17 to
                ' 19 the offer prices. Reordering the grid columns changes what gets written.
                For i = 0 To DataGridView1.RowCount - 1
                    ' Single quotes are doubled so that each text value can sit inside a quoted
                    ' SQL literal. The same code is used as CodProd for products and as CodServ
                    ' for services.
                    CodProd = Replace(DataGridView1.Rows(i).Cells(0).Value, "'", "''")
                    Refere = Replace(DataGridView1.Rows(i).Cells(1).Value, "'", "''")
                    ' CInt here and the implicit Double conversions below raise an exception on a
                    ' non-numeric cell. Nothing in this method undoes the statements already run
                    ' for earlier rows.
                    Instancia = CInt(DataGridView1.Rows(i).Cells(2).Value)
                    ' Descriptions are cut to their first 40 characters before quotes are doubled.
                    ' Each doubled quote is read back as one quote by SQL, so the stored text
                    ' never exceeds 40 characters even when the literal is longer.
                    Descrip1 = Replace(Mid(DataGridView1.Rows(i).Cells(3).Value, 1, 40), "'", "''")
                    Descrip2 = Replace(Mid(DataGridView1.Rows(i).Cells(4).Value, 1, 40), "'", "''")
                    Descrip3 = Replace(Mid(DataGridView1.Rows(i).Cells(5).Value, 1, 40), "'", "''")
                    Marca = Replace(DataGridView1.Rows(i).Cells(6).Value, "'", "''")
                    Unidad = Replace(DataGridView1.Rows(i).Cells(7).Value, "'", "''")
                    UnidT = Replace(DataGridView1.Rows(i).Cells(8).Value, "'", "''")
                    CostoI = DataGridView1.Rows(i).Cells(9).Value
                    PrecioI1 = DataGridView1.Rows(i).Cells(10).Value
                    PrecioI2 = DataGridView1.Rows(i).Cells(11).Value
                    PrecioI3 = DataGridView1.Rows(i).Cells(12).Value
                    PrecioUI1 = DataGridView1.Rows(i).Cells(13).Value
                    PrecioUI2 = DataGridView1.Rows(i).Cells(14).Value
                    PrecioUI3 = DataGridView1.Rows(i).Cells(15).Value
                    Existen = DataGridView1.Rows(i).Cells(16).Value
                    PrecioOferta1 = DataGridView1.Rows(i).Cells(17).Value
                    PrecioOferta2 = DataGridView1.Rows(i).Cells(18).Value
                    PrecioOferta3 = DataGridView1.Rows(i).Cells(19).Value

                    ' Only the exact tax code "IVA" makes a row taxable (Exento = 0), and its rate
                    ' comes from BuscarSataxes for that code. Any other value in column 8 marks
                    ' the row exempt, so it gets no tax record and no tax removal.
                    If UnidT = "IVA" Then
                        Exento = 0
                        TasaIva = BuscarSataxes(CadenaConexSucursal, UnidT)
                    Else
                        Exento = 1
                    End If

                    'Recalculo Precios para Ambas Monedas
                    If SiglasIsoBase = "VES" Then
                        ' In a VES base the grid values are multiplied by FactorBs to give the *Bs
                        ' values stored in SAPROD/SASERV, and the unscaled values become the plain
                        ' set. For a taxable row with chkIva checked, rate 16, factor 40 and grid
                        ' cost 116: CostoBs = 116 * 40 / 1.16 = 4000 and Costo = 116 / 1.16 = 100.
                        If Exento = 0 Then

                            ' Grid prices are treated as tax-inclusive only when chkIva is checked
                            ' and the rate is above 0. With a rate of 0 the else branch runs and
                            ' nothing is divided.
                            If chkIva.Checked = True And TasaIva > 0 Then

                                CostoBs = (CostoI * FactorBs / (TasaIva / 100 + 1))
                                PrecioBs1 = (PrecioI1 * FactorBs / (TasaIva / 100 + 1))
                                PrecioBs2 = (PrecioI2 * FactorBs / (TasaIva / 100 + 1))
                                PrecioBs3 = (PrecioI3 * FactorBs / (TasaIva / 100 + 1))
                                PrecioUBs1 = (PrecioUI1 * FactorBs / (TasaIva / 100 + 1))
                                PrecioUBs2 = (PrecioUI2 * FactorBs / (TasaIva / 100 + 1))
                                PrecioUBs3 = (PrecioUI3 * FactorBs / (TasaIva / 100 + 1))

                                Costo = (CostoI / (TasaIva / 100 + 1))
                                Precio1 = (PrecioI1 / (TasaIva / 100 + 1))
                                Precio2 = (PrecioI2 / (TasaIva / 100 + 1))
                                Precio3 = (PrecioI3 / (TasaIva / 100 + 1))
                                PrecioU1 = (PrecioUI1 / (TasaIva / 100 + 1))
                                PrecioU2 = (PrecioUI2 / (TasaIva / 100 + 1))
                                PrecioU3 = (PrecioUI3 / (TasaIva / 100 + 1))

                                ' Offer prices keep their grid values in every branch. No factor
                                ' and no tax removal is applied to them.
                                PrecioOferta1 = PrecioOferta1
                                PrecioOferta2 = PrecioOferta2
                                PrecioOferta3 = PrecioOferta3

                            Else

                                ' Without tax removal the *Bs values are the grid values times the
                                ' factor, so a grid price of 100 with factor 40 gives 4000. The
                                ' plain values equal the grid values.
                                CostoBs = CostoI * FactorBs
                                PrecioBs1 = PrecioI1 * FactorBs
                                PrecioBs2 = PrecioI2 * FactorBs
                                PrecioBs3 = PrecioI3 * FactorBs
                                PrecioUBs1 = PrecioUI1 * FactorBs
                                PrecioUBs2 = PrecioUI2 * FactorBs
                                PrecioUBs3 = PrecioUI3 * FactorBs

                                Costo = CostoI
                                Precio1 = PrecioI1
                                Precio2 = PrecioI2
                                Precio3 = PrecioI3
                                PrecioU1 = PrecioUI1
                                PrecioU2 = PrecioUI2
                                PrecioU3 = PrecioUI3

                                PrecioOferta1 = PrecioOferta1
                                PrecioOferta2 = PrecioOferta2
                                PrecioOferta3 = PrecioOferta3

                            End If
                        Else

                            ' Exempt rows in a VES base get the same result as the untaxed branch
                            ' above: scaling by FactorBs only.
                            CostoBs = CostoI * FactorBs
                            PrecioBs1 = PrecioI1 * FactorBs
                            PrecioBs2 = PrecioI2 * FactorBs
                            PrecioBs3 = PrecioI3 * FactorBs
                            PrecioUBs1 = PrecioUI1 * FactorBs
                            PrecioUBs2 = PrecioUI2 * FactorBs
                            PrecioUBs3 = PrecioUI3 * FactorBs

                            Costo = CostoI
                            Precio1 = PrecioI1
                            Precio2 = PrecioI2
                            Precio3 = PrecioI3
                            PrecioU1 = PrecioUI1
                            PrecioU2 = PrecioUI2
                            PrecioU3 = PrecioUI3

                            PrecioOferta1 = PrecioOferta1
                            PrecioOferta2 = PrecioOferta2
                            PrecioOferta3 = PrecioOferta3

                        End If
                    Else

                        ' Outside a VES base the roles swap. The *Bs values stay in the grid's
                        ' units, and the plain values are multiplied by FactorBs. With rate 16,
                        ' factor 40 and grid cost 116: CostoBs = 116 / 1.16 = 100 and Costo = 116
                        ' * 40 / 1.16 = 4000.
                        If Exento = 0 Then

                            If chkIva.Checked = True And TasaIva > 0 Then

                                CostoBs = (CostoI / (TasaIva / 100 + 1))
                                PrecioBs1 = (PrecioI1 / (TasaIva / 100 + 1))
                                PrecioBs2 = (PrecioI2 / (TasaIva / 100 + 1))
                                PrecioBs3 = (PrecioI3 / (TasaIva / 100 + 1))
                                PrecioUBs1 = (PrecioUI1 / (TasaIva / 100 + 1))
                                PrecioUBs2 = (PrecioUI2 / (TasaIva / 100 + 1))
                                PrecioUBs3 = (PrecioUI3 / (TasaIva / 100 + 1))

                                Costo = (CostoI * FactorBs / (TasaIva / 100 + 1))
                                Precio1 = (PrecioI1 * FactorBs / (TasaIva / 100 + 1))
                                Precio2 = (PrecioI2 * FactorBs / (TasaIva / 100 + 1))
                                Precio3 = (PrecioI3 * FactorBs / (TasaIva / 100 + 1))
                                PrecioU1 = (PrecioUI1 * FactorBs / (TasaIva / 100 + 1))
                                PrecioU2 = (PrecioUI2 * FactorBs / (TasaIva / 100 + 1))
                                PrecioU3 = (PrecioUI3 * FactorBs / (TasaIva / 100 + 1))

                                PrecioOferta1 = PrecioOferta1
                                PrecioOferta2 = PrecioOferta2
                                PrecioOferta3 = PrecioOferta3

                            Else

                                ' Grid values are copied unchanged into the *Bs set and the plain
                                ' set is scaled. For example, a grid price of 10 with factor 40
                                ' gives PrecioBs1 = 10 and Precio1 = 400.
                                CostoBs = CostoI
                                PrecioBs1 = PrecioI1
                                PrecioBs2 = PrecioI2
                                PrecioBs3 = PrecioI3
                                PrecioUBs1 = PrecioUI1
                                PrecioUBs2 = PrecioUI2
                                PrecioUBs3 = PrecioUI3

                                Costo = CostoI * FactorBs
                                Precio1 = PrecioI1 * FactorBs
                                Precio2 = PrecioI2 * FactorBs
                                Precio3 = PrecioI3 * FactorBs
                                PrecioU1 = PrecioUI1 * FactorBs
                                PrecioU2 = PrecioUI2 * FactorBs
                                PrecioU3 = PrecioUI3 * FactorBs

                                PrecioOferta1 = PrecioOferta1
                                PrecioOferta2 = PrecioOferta2
                                PrecioOferta3 = PrecioOferta3

                            End If
                        Else

                            ' Exempt rows outside a VES base follow the same rule as the untaxed
                            ' branch above.
                            CostoBs = CostoI
                            PrecioBs1 = PrecioI1
                            PrecioBs2 = PrecioI2
                            PrecioBs3 = PrecioI3
                            PrecioUBs1 = PrecioUI1
                            PrecioUBs2 = PrecioUI2
                            PrecioUBs3 = PrecioUI3

                            Costo = CostoI * FactorBs
                            Precio1 = PrecioI1 * FactorBs
                            Precio2 = PrecioI2 * FactorBs
                            Precio3 = PrecioI3 * FactorBs
                            PrecioU1 = PrecioUI1 * FactorBs
                            PrecioU2 = PrecioUI2 * FactorBs
                            PrecioU3 = PrecioUI3 * FactorBs

                            PrecioOferta1 = PrecioOferta1
                            PrecioOferta2 = PrecioOferta2
                            PrecioOferta3 = PrecioOferta3

                        End If

                    End If


                    ' Type value 1 writes products to SAPROD and its companion tables; any other
                    ' value writes services to SASERV. On both paths the code is looked up first,
                    ' and the row count of that lookup decides between insert and update.
                    If cmbTipo.SelectedValue = 1 Then

                        Dim DtProd As New DataTable
                        Dim SqlProd As String = "SELECT * FROM SAPROD WHERE CodProd='" & CodProd & "'"
                        ' Copy gives a separate DataTable holding the query result. Only its row
                        ' count is used afterwards.
                        DtProd = BaseDatos.HacerQuery(SqlProd, CadenaConexSucursal).Copy

                        If DtProd.Rows.Count = 0 Then

                            ' Below the version value 9070205 the insert leaves out the
                            ' PrecioI/PrecioIU columns; from that value upward both price sets are
                            ' written. Each new product is created with Activo 1, and CostAct,
                            ' CostPro and CostAnt all receive CostoBs.
                            If versionSaintSuc < 9070205 Then 'Sin Precio Usd
                                ' Each Double becomes text using the current culture, and any
                                ' decimal comma is replaced with a dot, so 12,5 is sent as 12.5.
                                ' Because the column list and the value list are positional, they
                                ' must stay aligned when a column is added.
                                BaseDatos.NonQuery("INSERT INTO SAPROD (CodProd,Descrip,CodInst,Activo,Descrip2,Descrip3,Refere,Marca,Unidad,Precio1,Precio2,Precio3,PrecioU,PrecioU2,PrecioU3,CostAct,CostPro,CostAnt,EsExento) VALUES ('" & CodProd & "','" & Descrip1 & "','" & Instancia & "','1','" & Descrip2 & "','" & Descrip3 & "','" & Refere & "','" & Marca & "','" & Unidad & "','" & Replace(PrecioBs1, ",", ".") & "','" & Replace(PrecioBs2, ",", ".") & "','" & Replace(PrecioBs3, ",", ".") & "','" & Replace(PrecioUBs1, ",", ".") & "','" & Replace(PrecioUBs2, ",", ".") & "','" & Replace(PrecioUBs3, ",", ".") & "','" & Replace(CostoBs, ",", ".") & "','" & Replace(CostoBs, ",", ".") & "','" & Replace(CostoBs, ",", ".") & "','" & Exento & "' )", CadenaConexSucursal)
                            Else 'Con Precio Usd
                                BaseDatos.NonQuery("INSERT INTO SAPROD (CodProd,Descrip,CodInst,Activo,Descrip2,Descrip3,Refere,Marca,Unidad,Precio1,Precio2,Precio3,PrecioU,PrecioU2,PrecioU3,PrecioI1,PrecioI2,PrecioI3,PrecioIU1,PrecioIU2,PrecioIU3,CostAct,CostPro,CostAnt,EsExento) VALUES ('" & CodProd & "','" & Descrip1 & "','" & Instancia & "','1','" & Descrip2 & "','" & Descrip3 & "','" & Refere & "','" & Marca & "','" & Unidad & "','" & Replace(PrecioBs1, ",", ".") & "','" & Replace(PrecioBs2, ",", ".") & "','" & Replace(PrecioBs3, ",", ".") & "','" & Replace(PrecioUBs1, ",", ".") & "','" & Replace(PrecioUBs2, ",", ".") & "','" & Replace(PrecioUBs3, ",", ".") & "','" & Replace(Precio1, ",", ".") & "','" & Replace(Precio2, ",", ".") & "','" & Replace(Precio3, ",", ".") & "','" & Replace(PrecioU1, ",", ".") & "','" & Replace(PrecioU2, ",", ".") & "','" & Replace(PrecioU3, ",", ".") & "','" & Replace(CostoBs, ",", ".") & "','" & Replace(CostoBs, ",", ".") & "','" & Replace(CostoBs, ",", ".") & "','" & Exento & "' )", CadenaConexSucursal)
                            End If

                            ' The count is taken right after the main insert, before the stock,
                            ' tax and _10 steps.
                            Contador += 1

                            ' A newly created product gets a zero-existence SAEXIS row for the
                            ' selected deposit if that pair is missing. The update branch below
                            ' does not run this step.
                            Dim DtExis As New DataTable
                            Dim SqlExis As String = "SELECT * FROM SAEXIS WHERE CodProd='" & CodProd & "' AND CodUbic = '" & CodUbic & "' "
                            DtExis = BaseDatos.HacerQuery(SqlExis, CadenaConexSucursal).Copy
                            If DtExis.Rows.Count = 0 Then
                                BaseDatos.NonQuery("INSERT INTO SAEXIS (CodProd,CodUbic,Existen) VALUES ('" & CodProd & "','" & CodUbic & "','0')", CadenaConexSucursal)
                            End If

                            ' A taxable new product is linked in SATAXPRD to the row's tax code,
                            ' with the looked-up rate as a percentage (EsPorct 1), unless that
                            ' pair already exists.
                            If Exento = 0 Then
                                Dim DtTax As New DataTable
                                Dim SqlTax As String = "SELECT * FROM SATAXPRD WHERE CodProd='" & CodProd & "' AND CodTaxs = '" & UnidT & "' "
                                DtTax = BaseDatos.HacerQuery(SqlTax, CadenaConexSucursal).Copy
                                If DtTax.Rows.Count = 0 Then
                                    BaseDatos.NonQuery("INSERT INTO SATAXPRD (CodProd,CodTaxs,Monto,EsPorct) VALUES ('" & CodProd & "','" & UnidT & "','" & TasaIva & "','1')", CadenaConexSucursal)
                                End If
                            End If

                            ' A _10 row can already exist for a code that SAPROD lacked, so it is
                            ' looked up and then inserted or updated. In a VES base it receives
                            ' the raw grid values (PrecioI1, CostoI), tax-inclusive as typed.
                            ' Otherwise it receives the scaled plain values. Dolar takes FactorBs,
                            ' and Fecha and FechaUpdate take GETDATE().
                            Dim DtProd10 As New DataTable
                            Dim SqlProd10 As String = "SELECT * FROM SAPROD_10 WHERE CodProd='" & CodProd & "' "
                            DtProd10 = BaseDatos.HacerQuery(SqlProd10, CadenaConexSucursal).Copy
                            If DtProd10.Rows.Count = 0 Then
                                If SiglasIsoBase = "VES" Then
                                    BaseDatos.NonQuery("INSERT INTO SAPROD_10 (CodProd,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua,PvpdolarU1,PvpdolarU2,PvpdolarU3,FechaUpdate,PrecioOferta,PrecioOferta2,PrecioOferta3) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(PrecioI1, ",", ".") & "','" & Replace(PrecioI2, ",", ".") & "','" & Replace(PrecioI3, ",", ".") & "','" & Replace(CostoI, ",", ".") & "',GETDATE(),'" & CodUsua & "','" & Replace(PrecioUI1, ",", ".") & "','" & Replace(PrecioUI2, ",", ".") & "','" & Replace(PrecioUI3, ",", ".") & "',GETDATE() ,'" & Replace(PrecioOferta1, ",", ".") & "','" & Replace(PrecioOferta2, ",", ".") & "','" & Replace(PrecioOferta3, ",", ".") & "' )", CadenaConexSucursal)
                                Else
                                    BaseDatos.NonQuery("INSERT INTO SAPROD_10 (CodProd,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua,PvpdolarU1,PvpdolarU2,PvpdolarU3,FechaUpdate,PrecioOferta,PrecioOferta2,PrecioOferta3) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(Precio1, ",", ".") & "','" & Replace(Precio2, ",", ".") & "','" & Replace(Precio3, ",", ".") & "','" & Replace(Costo, ",", ".") & "',GETDATE(),'" & CodUsua & "','" & Replace(PrecioU1, ",", ".") & "','" & Replace(PrecioU2, ",", ".") & "','" & Replace(PrecioU3, ",", ".") & "',GETDATE(),'" & Replace(PrecioOferta1, ",", ".") & "','" & Replace(PrecioOferta2, ",", ".") & "','" & Replace(PrecioOferta3, ",", ".") & "' )", CadenaConexSucursal)
                                End If

                            Else
                                ' For an existing _10 row the full set is replaced: prices, unit
                                ' prices, cost, all three offer prices, user code and both dates.
                                ' The VES choice of values matches the insert above.
                                If SiglasIsoBase = "VES" Then

                                    BaseDatos.NonQuery("UPDATE SAPROD_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(PrecioI1, ",", ".") & "',Pvpdolar2='" & Replace(PrecioI2, ",", ".") & "',Pvpdolar3='" & Replace(PrecioI3, ",", ".") & "',Costodolar='" & Replace(CostoI, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "',PvpdolarU1='" & Replace(PrecioUI1, ",", ".") & "',PvpdolarU2='" & Replace(PrecioUI2, ",", ".") & "',PvpdolarU3='" & Replace(PrecioUI3, ",", ".") & "',FechaUpdate=GETDATE(),PrecioOferta = '" & Replace(PrecioOferta1, ",", ".") & "',PrecioOferta2 = '" & Replace(PrecioOferta2, ",", ".") & "',PrecioOferta3 = '" & Replace(PrecioOferta3, ",", ".") & "' WHERE CodProd='" & CodProd & "' ", CadenaConexSucursal)

                                Else

                                    BaseDatos.NonQuery("UPDATE SAPROD_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(Precio1, ",", ".") & "',Pvpdolar2='" & Replace(Precio2, ",", ".") & "',Pvpdolar3='" & Replace(Precio3, ",", ".") & "',Costodolar='" & Replace(Costo, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "',PvpdolarU1='" & Replace(PrecioU1, ",", ".") & "',PvpdolarU2='" & Replace(PrecioU2, ",", ".") & "',PvpdolarU3='" & Replace(PrecioU3, ",", ".") & "',FechaUpdate=GETDATE(),PrecioOferta = '" & Replace(PrecioOferta1, ",", ".") & "',PrecioOferta2 = '" & Replace(PrecioOferta2, ",", ".") & "',PrecioOferta3 = '" & Replace(PrecioOferta3, ",", ".") & "' WHERE CodProd='" & CodProd & "' ", CadenaConexSucursal)

                                End If
                            End If

                        Else

                            ' For an existing product only the descriptions, instance, the *Bs
                            ' prices and CostAct change. Refere, Marca, Unidad, EsExento, CostPro
                            ' and CostAnt keep their stored values. The version check again
                            ' decides whether the PrecioI/PrecioIU columns are written.
                            If versionSaintSuc < 9070205 Then
                                BaseDatos.NonQuery("UPDATE SAPROD SET Descrip='" & Descrip1 & "',Descrip2='" & Descrip2 & "', Descrip3='" & Descrip3 & "',CodInst='" & Instancia & "',Precio1='" & Replace(PrecioBs1, ",", ".") & "' ,Precio2='" & Replace(PrecioBs2, ",", ".") & "',Precio3='" & Replace(PrecioBs3, ",", ".") & "',PrecioU='" & Replace(PrecioUBs1, ",", ".") & "',PrecioU2='" & Replace(PrecioUBs2, ",", ".") & "',PrecioU3='" & Replace(PrecioUBs3, ",", ".") & "',CostAct='" & Replace(CostoBs, ",", ".") & "' WHERE CodProd = '" & CodProd & "' ", CadenaConexSucursal)
                            Else
                                BaseDatos.NonQuery("UPDATE SAPROD SET Descrip='" & Descrip1 & "',Descrip2='" & Descrip2 & "', Descrip3='" & Descrip3 & "',CodInst='" & Instancia & "',Precio1='" & Replace(PrecioBs1, ",", ".") & "' ,Precio2='" & Replace(PrecioBs2, ",", ".") & "',Precio3='" & Replace(PrecioBs3, ",", ".") & "',PrecioU='" & Replace(PrecioUBs1, ",", ".") & "',PrecioU2='" & Replace(PrecioUBs2, ",", ".") & "',PrecioU3='" & Replace(PrecioUBs3, ",", ".") & "',CostAct='" & Replace(CostoBs, ",", ".") & "',PrecioI1 = '" & Replace(Precio1, ",", ".") & "',PrecioI2 = '" & Replace(Precio2, ",", ".") & "',PrecioI3 = '" & Replace(Precio3, ",", ".") & "',PrecioIU1 = '" & Replace(PrecioU1, ",", ".") & "',PrecioIU2 = '" & Replace(PrecioU2, ",", ".") & "',PrecioIU3 = '" & Replace(PrecioU3, ",", ".") & "'  WHERE CodProd = '" & CodProd & "' ", CadenaConexSucursal)
                            End If


                            ' Each updated product adds one, just as each created product does
                            ' above.
                            Contador += 1

                            ' This is the same insert-or-update of SAPROD_10 as for new products,
                            ' so an existing product without a _10 row gets one here.
                            Dim DtProd10 As New DataTable
                            Dim SqlProd10 As String = "SELECT * FROM SAPROD_10 WHERE CodProd='" & CodProd & "' "
                            DtProd10 = BaseDatos.HacerQuery(SqlProd10, CadenaConexSucursal).Copy
                            If DtProd10.Rows.Count = 0 Then

                                If SiglasIsoBase = "VES" Then
                                    BaseDatos.NonQuery("INSERT INTO SAPROD_10 (CodProd,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua,PvpdolarU1,PvpdolarU2,PvpdolarU3,FechaUpdate,PrecioOferta,PrecioOferta2,PrecioOferta3) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(PrecioI1, ",", ".") & "','" & Replace(PrecioI2, ",", ".") & "','" & Replace(PrecioI3, ",", ".") & "','" & Replace(CostoI, ",", ".") & "',GETDATE(),'" & CodUsua & "','" & Replace(PrecioUI1, ",", ".") & "','" & Replace(PrecioUI2, ",", ".") & "','" & Replace(PrecioUI3, ",", ".") & "',GETDATE(),'" & Replace(PrecioOferta1, ",", ".") & "','" & Replace(PrecioOferta2, ",", ".") & "','" & Replace(PrecioOferta3, ",", ".") & "' )", CadenaConexSucursal)
                                Else
                                    BaseDatos.NonQuery("INSERT INTO SAPROD_10 (CodProd,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua,PvpdolarU1,PvpdolarU2,PvpdolarU3,FechaUpdate,PrecioOferta,PrecioOferta2,PrecioOferta3) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(Precio1, ",", ".") & "','" & Replace(Precio2, ",", ".") & "','" & Replace(Precio3, ",", ".") & "','" & Replace(Costo, ",", ".") & "',GETDATE(),'" & CodUsua & "','" & Replace(PrecioU1, ",", ".") & "','" & Replace(PrecioU2, ",", ".") & "','" & Replace(PrecioU3, ",", ".") & "',GETDATE(),'" & Replace(PrecioOferta1, ",", ".") & "','" & Replace(PrecioOferta2, ",", ".") & "','" & Replace(PrecioOferta3, ",", ".") & "' )", CadenaConexSucursal)
                                End If


                            Else
                                If SiglasIsoBase = "VES" Then
                                    BaseDatos.NonQuery("UPDATE SAPROD_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(PrecioI1, ",", ".") & "',Pvpdolar2='" & Replace(PrecioI2, ",", ".") & "',Pvpdolar3='" & Replace(PrecioI3, ",", ".") & "',Costodolar='" & Replace(CostoI, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "',PvpdolarU1='" & Replace(PrecioUI1, ",", ".") & "',PvpdolarU2='" & Replace(PrecioUI2, ",", ".") & "',PvpdolarU3='" & Replace(PrecioUI3, ",", ".") & "',FechaUpdate=GETDATE(),PrecioOferta = '" & Replace(PrecioOferta1, ",", ".") & "',PrecioOferta2 = '" & Replace(PrecioOferta2, ",", ".") & "',PrecioOferta3 = '" & Replace(PrecioOferta3, ",", ".") & "' WHERE CodProd='" & CodProd & "' ", CadenaConexSucursal)
                                Else
                                    BaseDatos.NonQuery("UPDATE SAPROD_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(Precio1, ",", ".") & "',Pvpdolar2='" & Replace(Precio2, ",", ".") & "',Pvpdolar3='" & Replace(Precio3, ",", ".") & "',Costodolar='" & Replace(Costo, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "',PvpdolarU1='" & Replace(PrecioU1, ",", ".") & "',PvpdolarU2='" & Replace(PrecioU2, ",", ".") & "',PvpdolarU3='" & Replace(PrecioU3, ",", ".") & "',FechaUpdate=GETDATE(),PrecioOferta = '" & Replace(PrecioOferta1, ",", ".") & "',PrecioOferta2 = '" & Replace(PrecioOferta2, ",", ".") & "',PrecioOferta3 = '" & Replace(PrecioOferta3, ",", ".") & "' WHERE CodProd='" & CodProd & "' ", CadenaConexSucursal)
                                End If

                            End If

                        End If

                        'Insertamos en SAITEMOPI
                        If chkOpeI.Checked = True Then
                            ' Each product row adds one line to the open operation. The line is
                            ' numbered by grid position (i + 1), and it carries the column 16
                            ' existence as quantity, ExistAnt 0, CostoBs as cost and CostoBs *
                            ' Existen as total. For a cost of 4000 and existence 3 the total is
                            ' 12000. Service rows add no line.
                            BaseDatos.NonQuery("INSERT INTO SAITEMOPI (CodSucu,TipoOpI,NumeroD,NroLinea,CodItem,CodUbic,Descrip1,Cantidad,ExistAnt,Costo,TotalItem,FechaE,FechaL) VALUES ('00000','R','" & CorrelativoOpI & "','" & i + 1 & "','" & CodProd & "','" & CodUbic & "','" & Descrip1 & "','" & Replace(Existen, ",", ".") & "','0','" & Replace(CostoBs, ",", ".") & "','" & Replace(CostoBs * Existen, ",", ".") & "',GETDATE(),GETDATE() ) ", CadenaConexSucursal)
                        End If

                    Else

                        ' Services read the same grid columns, but only the code, instance,
                        ' descriptions, unit, the three *Bs prices, CostoBs and the exemption flag
                        ' go into SASERV. Reference, brand, unit prices, existence and offer
                        ' prices are not used on this path.
                        Dim DtServ As New DataTable
                        Dim SqlServ As String = "SELECT * FROM SASERV WHERE CodServ='" & CodProd & "'"
                        DtServ = BaseDatos.HacerQuery(SqlServ, CadenaConexSucursal).Copy
                        If DtServ.Rows.Count = 0 Then
                            BaseDatos.NonQuery("INSERT INTO SASERV (CodServ,Descrip,CodInst,Activo,Descrip2,Descrip3,Unidad,Precio1,Precio2,Precio3,Costo,EsExento) VALUES ('" & CodProd & "','" & Descrip1 & "','" & Instancia & "','1','" & Descrip2 & "','" & Descrip3 & "','" & Unidad & "','" & Replace(PrecioBs1, ",", ".") & "','" & Replace(PrecioBs2, ",", ".") & "','" & Replace(PrecioBs3, ",", ".") & "','" & Replace(CostoBs, ",", ".") & "','" & Exento & "' )", CadenaConexSucursal)


                            ' The count is taken right after the service insert, before the tax
                            ' and _10 steps.
                            Contador += 1

                            ' A taxable new service gets a SATAXSRV link with the row's rate as a
                            ' percentage, unless that pair already exists. The update branch below
                            ' does not run this step.
                            If Exento = 0 Then
                                Dim DtTaxS As New DataTable
                                Dim SqlTaxS As String = "SELECT * FROM SATAXSRV WHERE CodServ='" & CodProd & "' AND CodTaxs = '" & UnidT & "' "
                                DtTaxS = BaseDatos.HacerQuery(SqlTaxS, CadenaConexSucursal).Copy
                                If DtTaxS.Rows.Count = 0 Then
                                    BaseDatos.NonQuery("INSERT INTO SATAXSRV (CodServ,CodTaxs,Monto,EsPorct) VALUES ('" & CodProd & "','" & UnidT & "','" & TasaIva & "','1')", CadenaConexSucursal)
                                End If
                            End If

                            ' SASERV_10 is inserted or updated with the same VES rule as products.
                            ' This insert also sets FechaUpdate, while the update changes only
                            ' prices, cost, Fecha and CodUsua.
                            Dim DtProd10 As New DataTable
                            Dim SqlProd10 As String = "SELECT * FROM SASERV_10 WHERE CodServ='" & CodProd & "' "
                            DtProd10 = BaseDatos.HacerQuery(SqlProd10, CadenaConexSucursal).Copy
                            If DtProd10.Rows.Count = 0 Then
                                If SiglasIsoBase = "VES" Then
                                    BaseDatos.NonQuery("INSERT INTO SASERV_10 (CodServ,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua,FechaUpdate) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(PrecioI1, ",", ".") & "','" & Replace(PrecioI2, ",", ".") & "','" & Replace(PrecioI3, ",", ".") & "','" & Replace(CostoI, ",", ".") & "',GETDATE(),'" & CodUsua & "',GETDATE() )", CadenaConexSucursal)
                                Else
                                    BaseDatos.NonQuery("INSERT INTO SASERV_10 (CodServ,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua,FechaUpdate) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(Precio1, ",", ".") & "','" & Replace(Precio2, ",", ".") & "','" & Replace(Precio3, ",", ".") & "','" & Replace(Costo, ",", ".") & "',GETDATE(),'" & CodUsua & "',GETDATE())", CadenaConexSucursal)
                                End If

                            Else
                                If SiglasIsoBase = "VES" Then
                                    BaseDatos.NonQuery("UPDATE SASERV_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(PrecioI1, ",", ".") & "',Pvpdolar2='" & Replace(PrecioI2, ",", ".") & "',Pvpdolar3='" & Replace(PrecioI3, ",", ".") & "',Costodolar='" & Replace(CostoI, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "' WHERE CodServ='" & CodProd & "' ", CadenaConexSucursal)
                                Else
                                    BaseDatos.NonQuery("UPDATE SASERV_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(Precio1, ",", ".") & "',Pvpdolar2='" & Replace(Precio2, ",", ".") & "',Pvpdolar3='" & Replace(Precio3, ",", ".") & "',Costodolar='" & Replace(Costo, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "' WHERE CodServ='" & CodProd & "' ", CadenaConexSucursal)
                                End If

                            End If

                        Else
                            ' For an existing service only the three prices and the cost change.
                            ' Descriptions, instance, unit and exemption flag keep their stored
                            ' values.
                            BaseDatos.NonQuery("UPDATE SASERV SET Precio1='" & Replace(PrecioBs1, ",", ".") & "' ,Precio2='" & Replace(PrecioBs2, ",", ".") & "',Precio3='" & Replace(PrecioBs3, ",", ".") & "',Costo='" & Replace(CostoBs, ",", ".") & "' WHERE CodServ = '" & CodProd & "' ", CadenaConexSucursal)

                            ' Each updated service adds one, just as each created service does.
                            Contador += 1

                            Dim DtProd10 As New DataTable
                            Dim SqlProd10 As String = "SELECT * FROM SASERV_10 WHERE CodServ='" & CodProd & "' "
                            DtProd10 = BaseDatos.HacerQuery(SqlProd10, CadenaConexSucursal).Copy
                            ' In this branch neither the SASERV_10 insert nor its update sets
                            ' FechaUpdate; both set Fecha to GETDATE().
                            If DtProd10.Rows.Count = 0 Then
                                If SiglasIsoBase = "VES" Then
                                    BaseDatos.NonQuery("INSERT INTO SASERV_10 (CodServ,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(PrecioI1, ",", ".") & "','" & Replace(PrecioI2, ",", ".") & "','" & Replace(PrecioI3, ",", ".") & "','" & Replace(CostoI, ",", ".") & "',GETDATE(),'" & CodUsua & "')", CadenaConexSucursal)
                                Else
                                    BaseDatos.NonQuery("INSERT INTO SASERV_10 (CodServ,Dolar,Pvpdolar1,Pvpdolar2,Pvpdolar3,Costodolar,Fecha,CodUsua) VALUES ('" & CodProd & "','" & Replace(FactorBs, ",", ".") & "','" & Replace(Precio1, ",", ".") & "','" & Replace(Precio2, ",", ".") & "','" & Replace(Precio3, ",", ".") & "','" & Replace(Costo, ",", ".") & "',GETDATE(),'" & CodUsua & "')", CadenaConexSucursal)
                                End If

                            Else
                                If SiglasIsoBase = "VES" Then
                                    BaseDatos.NonQuery("UPDATE SASERV_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(PrecioI1, ",", ".") & "',Pvpdolar2='" & Replace(PrecioI2, ",", ".") & "',Pvpdolar3='" & Replace(PrecioI3, ",", ".") & "',Costodolar='" & Replace(CostoI, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "' WHERE CodServ='" & CodProd & "' ", CadenaConexSucursal)
                                Else
                                    BaseDatos.NonQuery("UPDATE SASERV_10 SET Dolar='" & Replace(FactorBs, ",", ".") & "',Pvpdolar1='" & Replace(Precio1, ",", ".") & "',Pvpdolar2='" & Replace(Precio2, ",", ".") & "',Pvpdolar3='" & Replace(Precio3, ",", ".") & "',Costodolar='" & Replace(Costo, ",", ".") & "',Fecha=GETDATE(),CodUsua='" & CodUsua & "' WHERE CodServ='" & CodProd & "' ", CadenaConexSucursal)
                                End If
                            End If

                        End If

                    End If

                    ' k is the number of rows finished so far and drives both the bar and the
                    ' percentage label.
                    k = i + 1
                    ProgressBar1.Value = k

                    Dim value As Integer = ProgressBar1.Maximum
                    Dim porcentaje As Integer
                    ' When Maximum is 0 this branch gives 0. Inside this loop Maximum equals the
                    ' row count, which is at least 1.
                    If value > 0 Then
                        ' CInt rounds halves to the even integer: row 1 of 8 is 12.5 and shows 12,
                        ' while row 2 of 3 is 66.67 and shows 67.
                        porcentaje = CInt((k / value) * 100)
                    Else
                        porcentaje = 0
                    End If
                    lblPanelPorcentaje.Text = porcentaje.ToString & "% Completado"
                    lblPanelPorcentaje.Refresh()
                    lblPanelDescrip.Text = "Procesando el SKU: " & CodProd
                    lblPanelDescrip.Refresh()

                Next


                ' Every row that finishes its write path adds exactly one to Contador, so after a
                ' full pass the two numbers are equal. A conversion error midway ends the handler
                ' before this message is shown.
                MessageBox.Show("Total Procesados: " & Contador & " de " & DataGridView1.Rows.Count, "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Information)


                ' limpiar runs only after the loop has completed every row.
                limpiar()

            Else

                ' Reached when no company is selected; no backup and no database change has been
                ' made at this point.
                MessageBox.Show("Debe seleccionar una empresa. Verifique.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub

            End If
        Else
            ' Reached when the grid has no rows. Unlike the two branches above, it continues to
            ' the cursor reset.
            MessageBox.Show("Debe cargar los productos a crear. Verifique.", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

        ' The cursor is restored after a full run and after the empty-grid message.
        Cursor.Current = Cursors.Default

    End Sub


End Class
