Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports ClosedXML.Excel
Imports System.Threading
Imports System.ServiceProcess
Imports System.Text
Imports SpPrecios
Imports SPTRANSFER_Ds_Pyme_IMPORTPRECIOS
Imports Newtonsoft.Json
Imports System.Net.Http
Imports System.Net.Http.Headers
Imports SpPrecios.Sp
Imports SpSaint

Partial Public Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    Partial Friend NotInheritable Class ActualizadorPrecios

        ''' <summary>
        ''' Walks frmA's grid and, for each marked row, turns the row's amounts into the values to
        ''' store. With a VES base it gathers per-item statements in batchUpdater. With any other
        ''' base it writes the _10 dollar columns at once. After the loop the gathered batch is sent
        ''' in one Flush. With a VES base, the pending documents, receivables and payables are then
        ''' revalued to Ctx.Frm.Tasa, each when its switch is "1". Progreso.MensajeActual and frmA's
        ''' progress controls report every step.
        ''' </summary>
        Friend Sub ActualizarPrecios()
            Progreso.MensajeActual = "Procesando actualización..."

            ' Statements from every row collect here and reach CadenaConexSucursal only at the
            ' Flush after the loop. The direct NonQuery writes inside the loop (offer amounts and
            ' the non-VES columns) are applied earlier, each on its own.
            Dim batchUpdater As BatchUpdater = New BatchUpdater(CadenaConexSucursal)
            Dim plan As New StringBuilder()
            ' These strings serve only the document, CxC and CxP batches after the loop. They are
            ' blanked there and then reused from one batch to the next.
            Dim sqla, sqls, sqlc, sqld, SqlIvaM, sqsol, sqlmd, sqlmd01, sqlmd02, sqlmd03, SqlMdIi, sqlPreSer, Sqls01, sqlCIU1, sqlCIU2, sqlCIU3, SqlOfe, Sqlofe1, Sqlofe1v, SqlPreMl, SqlMtoTaxItem, SqlPreCosAnt, SqlMdIiP, SqlPrecios As String

            ' Every row is visited, marked or not, so the progress display below advances once per
            ' grid row.
            For i As Integer = 0 To Ctx.Frm.frmA.DataGridView1.RowCount - 1
                Dim percent As Integer
                Dim total As Integer
                If Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(19).Value = CheckState.Checked Then ' Si la columna de actualización está Checkeada
                    ' Columns 2 to 5 feed CostoBase and Precio1Base to Precio3Base, 6 to 9 the
                    ' dollar fields, 10 to 12 Columna10 to Columna12, 13 and 14 the tax type and
                    ' percent, 15 to 17 the unit prices, and 18, 20 and 21 the three offers; 19 is
                    ' the mark. A DBNull in any of these cells makes CDbl or CInt throw, which
                    ' ends the pass before the Flush.
                    Ctx.Frm.Descripcion = Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(1).Value.ToString
                    Ctx.Frm.CostoBase = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(2).Value)
                    Ctx.Frm.Precio1Base = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(3).Value)
                    Ctx.Frm.Precio2Base = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(4).Value)
                    Ctx.Frm.Precio3Base = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(5).Value)
                    Ctx.Frm.CostoDolar = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(6).Value)
                    Ctx.Frm.Precio1Dolar = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(7).Value)
                    Ctx.Frm.Precio2Dolar = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(8).Value)
                    Ctx.Frm.Precio3Dolar = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(9).Value)
                    Ctx.Frm.Columna10 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(10).Value)
                    Ctx.Frm.Columna11 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(11).Value)
                    Ctx.Frm.Columna12 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(12).Value)
                    ' TipoIva 0 is the only type whose amounts lose the tax below when the
                    ' database stores them with tax. PorcentajeIva 16 becomes the divisor 1.16.
                    Ctx.Frm.TipoIva = CInt(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(13).Value)
                    Ctx.Frm.PorcentajeIva = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(14).Value)
                    Ctx.Frm.PrecioU1 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(15).Value)
                    Ctx.Frm.PrecioU2 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(16).Value)
                    Ctx.Frm.PrecioU3 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(17).Value)
                    ' PrecioUI1 to PrecioUI3 read the same cells as PrecioU1 to PrecioU3. They are
                    ' read before the VES conversion below rewrites the PrecioU fields, so they
                    ' keep the grid's values for the lot PrecioUI columns.
                    Ctx.Frm.PrecioUI1 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(15).Value)
                    Ctx.Frm.PrecioUI2 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(16).Value)
                    Ctx.Frm.PrecioUI3 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(17).Value)
                    Ctx.Frm.Oferta1 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(18).Value)
                    Ctx.Frm.Oferta2 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(20).Value)
                    Ctx.Frm.Oferta3 = CDbl(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(21).Value)

                    ' All flags start at 0 for every row, so no choice made on one row carries
                    ' into the next. bndp and bnds pick SAPROD or SASERV. bndCosto, bndP1-3 and
                    ' bndU1-3 say which converted amounts exist. bnd_pctoI1-3 add the PrecioI
                    ' columns, and bnd_incluyelotes adds SALOTE.
                    Dim bndp As Integer = 0
                    Dim bnds As Integer = 0
                    Dim bndCosto As Integer = 0
                    Dim bndP1 As Integer = 0
                    Dim bndP2 As Integer = 0
                    Dim bndP3 As Integer = 0
                    Dim bndU1 As Integer = 0
                    Dim bndU2 As Integer = 0
                    Dim bndU3 As Integer = 0
                    Dim bnd_pctoI1 As Integer = 0
                    Dim bnd_pctoI2 As Integer = 0
                    Dim bnd_pctoI3 As Integer = 0
                    Dim bndOferta As Integer = 0
                    Dim bnd_incluyelotes As Integer = 0

                    ' Aqui se hace la actualizacion por SKU, por cada linea del grid que esté marcada
                    If Ctx.Frm.CostoDolar > 0 Or Ctx.Frm.Precio1Dolar > 0 Or Ctx.Frm.Precio2Dolar > 0 Or Ctx.Frm.Precio3Dolar > 0 Or Ctx.Frm.PrecioU1 > 0 Or Ctx.Frm.PrecioU2 > 0 Or Ctx.Frm.PrecioU3 > 0 Or Ctx.Frm.Precio1Base > 0 Or Ctx.Frm.Precio2Base > 0 Or Ctx.Frm.Precio3Base > 0 Or Ctx.Frm.CostoBase > 0 Then
                        ' TipoActualizacion 1 targets products and 2 targets services. Any other
                        ' value sets neither flag, so no SAPROD or SASERV statement is built and
                        ' only the lot and offer writes remain.
                        If TipoActualizacion = 1 Then
                            bndp = 1
                            bnds = 0
                        End If
                        If TipoActualizacion = 2 Then
                            bndp = 0
                            bnds = 1
                        End If
                        ' Lots are considered only when frmA's lot box is checked. The SALOTE
                        ' statements below are built only with this flag.
                        If Ctx.Frm.frmA.chkLotes.Checked = True Then bnd_incluyelotes = 1
                        ' With a VES base, the grid's dollar amounts are multiplied by Tasa into
                        ' the local columns. Any other base goes to the Else branch, which
                        ' multiplies the base amounts by Tasa into the _10 dollar columns.
                        If SiglasIsoBase = "VES" Then
                            ' These are zeroed per row because the lot statements below test
                            ' Precio1Calc to Precio3Calc without checking their boxes. A price
                            ' that is unchecked or has no dollar value therefore stays 0 and is
                            ' left out, rather than repeating the previous row's amount.
                            Ctx.Frm.CostoCalc = 0 : Ctx.Frm.Precio1Calc = 0 : Ctx.Frm.Precio2Calc = 0 : Ctx.Frm.Precio3Calc = 0
                            ' Any of the three cost boxes computes CostoCalc, but only Costos sets
                            ' bndCosto. CostPro and CostAnt are chosen later from their own boxes,
                            ' using the same CostoCalc.
                            If var_chkCostos = True Or var_chkCostoPro = True Or var_chkCostoAnt = True Then
                                If Ctx.Frm.CostoDolar > 0 Then
                                    If BDIvaCosto = "1" Then ' Si los costos de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            ' Example: CostoDolar 10 at Tasa 40 with PorcentajeIva
                                            ' 16 gives 400 / 1.16 = 344.83 once rounded to two
                                            ' decimals. A TipoIva other than 0 keeps the full 400.
                                            Ctx.Frm.CostoCalc = (Ctx.Frm.CostoDolar * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.CostoCalc = (Ctx.Frm.CostoDolar * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        ' When BDIvaCosto is not "1", the database keeps costs
                                        ' without tax, so no division is applied whatever the tax
                                        ' type. 10 at Tasa 40 stays 400.
                                        Ctx.Frm.CostoCalc = Ctx.Frm.CostoDolar * Ctx.Frm.Tasa
                                    End If
                                    If var_chkCostos = True Then bndCosto = 1
                                    ' FormatNumber rounds to FormatoNumerico decimals and returns
                                    ' text, which converts back into the numeric field. The same
                                    ' rounding follows every conversion in this branch.
                                    Ctx.Frm.CostoCalc = FormatNumber(Ctx.Frm.CostoCalc, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                End If
                            End If

                            If var_chkPrecio1 = True Then
                                If Ctx.Frm.Precio1Dolar > 0 Then
                                    ' Prices follow BDIva, not BDIvaCosto, so a database can keep
                                    ' costs and prices with different tax handling.
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Precio1Calc = (Ctx.Frm.Precio1Dolar * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Precio1Calc = (Ctx.Frm.Precio1Dolar * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Precio1Calc = Ctx.Frm.Precio1Dolar * Ctx.Frm.Tasa
                                    End If
                                    bndP1 = 1
                                    ' With SistemaFull, the unconverted dollar price is also
                                    ' written to PrecioI1 below.
                                    If Ctx.SistemaFull = True Then bnd_pctoI1 = 1
                                    Ctx.Frm.Precio1Calc = FormatNumber(Ctx.Frm.Precio1Calc, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                End If
                            End If

                            ' Prices 2 and 3 repeat the Precio1 rule and set their own bndP and
                            ' bnd_pctoI flags.
                            If var_chkPrecio2 = True Then
                                If Ctx.Frm.Precio2Dolar > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Precio2Calc = (Ctx.Frm.Precio2Dolar * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Precio2Calc = (Ctx.Frm.Precio2Dolar * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Precio2Calc = Ctx.Frm.Precio2Dolar * Ctx.Frm.Tasa
                                    End If
                                    bndP2 = 1
                                    If Ctx.SistemaFull = True Then bnd_pctoI2 = 1
                                    Ctx.Frm.Precio2Calc = FormatNumber(Ctx.Frm.Precio2Calc, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                End If
                            End If

                            If var_chkPrecio3 = True Then
                                If Ctx.Frm.Precio3Dolar > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Precio3Calc = (Ctx.Frm.Precio3Dolar * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Precio3Calc = (Ctx.Frm.Precio3Dolar * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Precio3Calc = Ctx.Frm.Precio3Dolar * Ctx.Frm.Tasa
                                    End If
                                    bndP3 = 1
                                    If Ctx.SistemaFull = True Then bnd_pctoI3 = 1
                                    Ctx.Frm.Precio3Calc = FormatNumber(Ctx.Frm.Precio3Calc, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                End If
                            End If

                            ' Unit prices count only when their own box is checked and the grid
                            ' value is positive. Otherwise bndU stays 0 and PrecioU keeps the grid
                            ' value.
                            If var_chkPrecioU1 = True Then
                                If Ctx.Frm.PrecioU1 > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            ' Unlike the list prices, the unit prices are
                                            ' overwritten in place. From here on, PrecioU1 holds
                                            ' the local amount and no longer the grid's value,
                                            ' which is why the lot step checks bndU1 before using
                                            ' it.
                                            Ctx.Frm.PrecioU1 = (Ctx.Frm.PrecioU1 * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.PrecioU1 = (Ctx.Frm.PrecioU1 * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.PrecioU1 = Ctx.Frm.PrecioU1 * Ctx.Frm.Tasa
                                    End If
                                    bndU1 = 1
                                    Ctx.Frm.PrecioU1 = FormatNumber(Ctx.Frm.PrecioU1, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                End If
                            End If

                            ' Unit prices 2 and 3 follow the same rule and overwrite PrecioU2 and
                            ' PrecioU3.
                            If var_chkPrecioU2 = True Then
                                If Ctx.Frm.PrecioU2 > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.PrecioU2 = (Ctx.Frm.PrecioU2 * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.PrecioU2 = (Ctx.Frm.PrecioU2 * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.PrecioU2 = Ctx.Frm.PrecioU2 * Ctx.Frm.Tasa
                                    End If
                                    bndU2 = 1
                                    Ctx.Frm.PrecioU2 = FormatNumber(Ctx.Frm.PrecioU2, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                End If
                            End If

                            If var_chkPrecioU3 = True Then
                                If Ctx.Frm.PrecioU3 > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.PrecioU3 = (Ctx.Frm.PrecioU3 * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.PrecioU3 = (Ctx.Frm.PrecioU3 * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.PrecioU3 = Ctx.Frm.PrecioU3 * Ctx.Frm.Tasa
                                    End If
                                    bndU3 = 1
                                    Ctx.Frm.PrecioU3 = FormatNumber(Ctx.Frm.PrecioU3, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                End If
                            End If

                            ' These are declared inside the row, so each row starts its statement
                            ' set anew. They are also blanked explicitly further down.
                            Dim SqlProducto, SqlDolar, SqlLotes, SqlActOfer, SqlTasaOtras As String
                            ' Consideraciones Clausula de Oferta
                            If Ctx.Frm.frmA.chkOferta.Checked = True Then
                                ' Offers use the same tax rule as prices. Unlike the price
                                ' columns, they are written at once with NonQuery, regardless of
                                ' ActSP_Chk and TipoActualizacion.
                                If Ctx.Frm.Oferta1 > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Oferta1 = (Ctx.Frm.Oferta1 * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Oferta1 = (Ctx.Frm.Oferta1 * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Oferta1 = Ctx.Frm.Oferta1 * Ctx.Frm.Tasa
                                    End If
                                    Ctx.Frm.Oferta1 = FormatNumber(Ctx.Frm.Oferta1, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                    'Actualizacion cuando el precio viene de reserva
                                    Dim TableReserva As New DataTable
                                    ' Finds the offer lines of this item whose offer has Respon
                                    ' '1', TipoOfe 0 and Medida 1, and whose FechaV is today or
                                    ' later. Oferta2 and Oferta3 look for Respon '2' and '3'.
                                    ' Style 23 renders dates as yyyy-mm-dd, so comparing the texts
                                    ' orders them as dates.
                                    Dim SqlActReserva As String = "SELECT SAITEO.CodItem,SAOFER.NumeroD,CONVERT(varchar,SAOFER.FechaV,23) As FechaV,SAOFER.Respon as TipoPvp " &
                                                                  "FROM SAOFER INNER JOIN SAITEO ON (SAITEO.NumeroD=SAOFER.NumeroD)   " &
                                                                  "WHERE SAITEO.CodItem = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND SAOFER.Respon = '1' AND SAITEO.TipoOfe=0 AND SAITEO.Medida=1 AND CONVERT(varchar,SAOFER.FechaV,23) >= CONVERT(varchar,GETDATE(),23) "
                                    TableReserva = HacerQuery(SqlActReserva, CadenaConexSucursal).Copy

                                    ' With no matching offer nothing is written, and the converted
                                    ' Oferta1 is used only by the statements below.
                                    If TableReserva.Rows.Count > 0 Then
                                        For vsi As Integer = 0 To TableReserva.Rows.Count - 1
                                            ' Each matching offer document gets the converted
                                            ' amount. Replace turns a decimal comma into a point,
                                            ' so SQL Server reads 12,5 as 12.5 whatever the
                                            ' machine's culture. TextoSql doubles any quotes in
                                            ' the codes.
                                            NonQuery("UPDATE SAITEO SET Monto='" & Replace(CStr(Ctx.Frm.Oferta1), ",", ".") & "' WHERE CodItem='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND NumeroD = '" & TextoSql(TableReserva.Rows(vsi).Item("NumeroD")) & "'  ", CadenaConexSucursal)
                                        Next
                                    End If
                                End If

                                ' Oferta2 takes the same conversion and goes to the running offers
                                ' with Respon '2'.
                                If Ctx.Frm.Oferta2 > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Oferta2 = (Ctx.Frm.Oferta2 * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Oferta2 = (Ctx.Frm.Oferta2 * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Oferta2 = Ctx.Frm.Oferta2 * Ctx.Frm.Tasa
                                    End If
                                    Ctx.Frm.Oferta2 = FormatNumber(Ctx.Frm.Oferta2, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                    'Actualizacion cuando el precio viene de reserva
                                    Dim TableReserva1 As New DataTable
                                    Dim SqlActReserva1 As String = "SELECT SAITEO.CodItem,SAOFER.NumeroD,CONVERT(varchar,SAOFER.FechaV,23) As FechaV,SAOFER.Respon as TipoPvp " &
                                                                   "FROM SAOFER INNER JOIN SAITEO ON (SAITEO.NumeroD=SAOFER.NumeroD)   " &
                                                                   "WHERE SAITEO.CodItem = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND SAOFER.Respon = '2' AND SAITEO.TipoOfe=0 AND SAITEO.Medida=1 AND CONVERT(varchar,SAOFER.FechaV,23) >= CONVERT(varchar,GETDATE(),23) "
                                    TableReserva1 = HacerQuery(SqlActReserva1, CadenaConexSucursal).Copy

                                    If TableReserva1.Rows.Count > 0 Then
                                        For vsi As Integer = 0 To TableReserva1.Rows.Count - 1
                                            NonQuery("UPDATE SAITEO SET Monto='" & Replace(CStr(Ctx.Frm.Oferta2), ",", ".") & "' WHERE CodItem='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND NumeroD = '" & TextoSql(TableReserva1.Rows(vsi).Item("NumeroD")) & "'  ", CadenaConexSucursal)
                                        Next
                                    End If
                                End If

                                ' Oferta3 takes the same conversion and goes to the running offers
                                ' with Respon '3'.
                                If Ctx.Frm.Oferta3 > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Oferta3 = (Ctx.Frm.Oferta3 * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Oferta3 = (Ctx.Frm.Oferta3 * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Oferta3 = Ctx.Frm.Oferta3 * Ctx.Frm.Tasa
                                    End If
                                    Ctx.Frm.Oferta3 = FormatNumber(Ctx.Frm.Oferta3, FormatoNumerico, TriState.UseDefault, TriState.UseDefault, TriState.UseDefault)
                                    'Actualizacion cuando el precio viene de reserva
                                    Dim TableReserva2 As New DataTable
                                    Dim SqlActReserva2 As String = "SELECT SAITEO.CodItem,SAOFER.NumeroD,CONVERT(varchar,SAOFER.FechaV,23) As FechaV,SAOFER.Respon as TipoPvp " &
                                                                   "FROM SAOFER INNER JOIN SAITEO ON (SAITEO.NumeroD=SAOFER.NumeroD)   " &
                                                                   "WHERE SAITEO.CodItem = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND SAOFER.Respon = '3' AND SAITEO.TipoOfe=0 AND SAITEO.Medida=1 AND CONVERT(varchar,SAOFER.FechaV,23) >= CONVERT(varchar,GETDATE(),23) "
                                    TableReserva2 = HacerQuery(SqlActReserva2, CadenaConexSucursal).Copy

                                    If TableReserva2.Rows.Count > 0 Then
                                        For vsi As Integer = 0 To TableReserva2.Rows.Count - 1
                                            NonQuery("UPDATE SAITEO SET Monto='" & Replace(CStr(Ctx.Frm.Oferta3), ",", ".") & "' WHERE CodItem='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND NumeroD = '" & TextoSql(TableReserva2.Rows(vsi).Item("NumeroD")) & "'  ", CadenaConexSucursal)
                                        Next
                                    End If
                                End If
                            End If

                            ' These are reset here as well, so a row that builds nothing leaves
                            ' every statement empty for the checks below.
                            SqlProducto = ""
                            SqlDolar = ""
                            SqlLotes = ""
                            SqlActOfer = ""
                            SqlTasaOtras = ""

                            ' Without ActSP_Chk "1", a VES row builds no statements at all. Only
                            ' the offers above are written, and Contador is not counted.
                            If ActSP_Chk = "1" Then
                                ' sepProd puts a comma before every column except the first one
                                ' present. Example with Costos, CostPro and Precio1 chosen: "
                                ' CostAct = '344.83'", then ", CostPro = '344.83'", then ",
                                ' Precio1 = '…'", which join into one SET list. sepLote and
                                ' sepLoteI do the same for the two SALOTE statements.
                                Dim sepProd As String = ""
                                Dim sepLote As String = ""
                                Dim sepLoteI As String = ""
                                Dim SqlPreCostos As String = ""
                                Dim SqlPreCostosPro As String = ""
                                Dim SqlPreCostoAnt As String = ""
                                Dim SqlPreCosVesProd As String = ""
                                Dim SqlPreMd01VES As String = ""
                                Dim SqlPreMd02VES As String = ""
                                Dim SqlPreMd03VES As String = ""
                                Dim SqlCIU1ves As String = ""
                                Dim SqlCIU2ves As String = ""
                                Dim SqlCIU3ves As String = ""
                                Dim VarSTLItem As String = ""
                                Dim VarSTLItemPL As String = ""
                                Dim VarSTLItemPLC As String = ""
                                Dim VarSTLItemPlu As String = ""
                                Dim VarSTLItemPLU4 As String = ""
                                Dim VarSTLItemPLU5 As String = ""
                                Dim VarSTLItemI1 As String = ""
                                Dim VarSTLItemI2 As String = ""
                                Dim VarSTLItemI3 As String = ""
                                Dim VarSTLItemPLU1 As String = ""
                                Dim VarSTLItemPLU2 As String = ""
                                Dim VarSTLItemPLU3 As String = ""
                                Dim varStPrecioI1 As String = ""
                                Dim varStPrecioI2 As String = ""
                                Dim varStPrecioI3 As String = ""

                                ' CostAct (products) and Costo (services) come from the same
                                ' CostoCalc. Only the Costos box, through bndCosto, writes them,
                                ' and a CostoCalc of 0 writes nothing.
                                If bndCosto = 1 Then
                                    If Ctx.Frm.CostoCalc > 0 Then
                                        sepProd = ","
                                        SqlPreCostos = " CostAct = '" & Replace(CStr(Ctx.Frm.CostoCalc), ",", ".") & "'"
                                        SqlPreCosVesProd = " Costo = '" & Replace(CStr(Ctx.Frm.CostoCalc), ",", ".") & "'"
                                    Else
                                        sepProd = ""
                                        SqlPreCostos = ""
                                        SqlPreCosVesProd = ""
                                    End If
                                Else
                                    sepProd = ""
                                    SqlPreCostos = ""
                                    SqlPreCosVesProd = ""
                                End If

                                ' CostPro depends only on its own box and a positive CostoCalc, so
                                ' it can be written without CostAct. It then advances sepProd for
                                ' the columns after it.
                                If var_chkCostoPro = True Then
                                    If Ctx.Frm.CostoCalc > 0 Then
                                        SqlPreCostosPro = sepProd & " CostPro = '" & Replace(CStr(Ctx.Frm.CostoCalc), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlPreCostosPro = ""
                                    End If
                                Else
                                    SqlPreCostosPro = ""
                                End If

                                ' CostAnt follows the same rule as CostPro, from the same
                                ' CostoCalc.
                                If var_chkCostoAnt = True Then
                                    If Ctx.Frm.CostoCalc > 0 Then
                                        SqlPreCostoAnt = sepProd & " CostAnt = '" & Replace(CStr(Ctx.Frm.CostoCalc), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlPreCostoAnt = ""
                                    End If
                                Else
                                    SqlPreCostoAnt = ""
                                End If

                                ' Each list price is written only when its bndP flag was set by
                                ' the conversion above and the rounded amount is still positive.
                                If bndP1 = 1 Then
                                    If Ctx.Frm.Precio1Calc > 0 Then
                                        SqlPreMd01VES = sepProd & " Precio1 = '" & Replace(CStr(Ctx.Frm.Precio1Calc), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlPreMd01VES = ""
                                    End If
                                Else
                                    SqlPreMd01VES = ""
                                End If

                                If bndP2 = 1 Then
                                    If Ctx.Frm.Precio2Calc > 0 Then
                                        SqlPreMd02VES = sepProd & " Precio2 = '" & Replace(CStr(Ctx.Frm.Precio2Calc), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlPreMd02VES = ""
                                    End If
                                Else
                                    SqlPreMd02VES = ""
                                End If

                                If bndP3 = 1 Then
                                    If Ctx.Frm.Precio3Calc > 0 Then
                                        SqlPreMd03VES = sepProd & " Precio3 = '" & Replace(CStr(Ctx.Frm.Precio3Calc), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlPreMd03VES = ""
                                    End If
                                Else
                                    SqlPreMd03VES = ""
                                End If

                                ' The first unit price goes to the SAPROD column PrecioU, and the
                                ' second and third to PrecioU2 and PrecioU3.
                                If bndU1 = 1 Then
                                    If Ctx.Frm.PrecioU1 > 0 Then
                                        SqlCIU1ves = sepProd & " PrecioU = '" & Replace(CStr(Ctx.Frm.PrecioU1), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlCIU1ves = ""
                                    End If
                                Else
                                    SqlCIU1ves = ""
                                End If

                                If bndU2 = 1 Then
                                    If Ctx.Frm.PrecioU2 > 0 Then
                                        SqlCIU2ves = sepProd & " PrecioU2 = '" & Replace(CStr(Ctx.Frm.PrecioU2), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlCIU2ves = ""
                                    End If
                                Else
                                    SqlCIU2ves = ""
                                End If

                                If bndU3 = 1 Then
                                    If Ctx.Frm.PrecioU3 > 0 Then
                                        SqlCIU3ves = sepProd & " PrecioU3 = '" & Replace(CStr(Ctx.Frm.PrecioU3), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        SqlCIU3ves = ""
                                    End If
                                Else
                                    SqlCIU3ves = ""
                                End If

                                ' Calculos de variacion del sistema full
                                If bnd_pctoI1 = 1 Then
                                    ' PrecioI1 to PrecioI3 take the grid's dollar price
                                    ' unconverted, and only when SistemaFull set bnd_pctoI for
                                    ' that price.
                                    If Ctx.Frm.Precio1Dolar > 0 Then
                                        varStPrecioI1 = sepProd & " PrecioI1 = '" & Replace(CStr(Ctx.Frm.Precio1Dolar), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        varStPrecioI1 = ""
                                    End If
                                Else
                                    varStPrecioI1 = ""
                                End If

                                If bnd_pctoI2 = 1 Then
                                    If Ctx.Frm.Precio2Dolar > 0 Then
                                        varStPrecioI2 = sepProd & " PrecioI2 = '" & Replace(CStr(Ctx.Frm.Precio2Dolar), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        varStPrecioI2 = ""
                                    End If
                                Else
                                    varStPrecioI2 = ""
                                End If

                                If bnd_pctoI3 = 1 Then
                                    If Ctx.Frm.Precio3Dolar > 0 Then
                                        varStPrecioI3 = sepProd & " PrecioI3 = '" & Replace(CStr(Ctx.Frm.Precio3Dolar), ",", ".") & "'"
                                        sepProd = ","
                                    Else
                                        varStPrecioI3 = ""
                                    End If
                                Else
                                    varStPrecioI3 = ""
                                End If

                                ' Lot prices go to every SALOTE row of the product. The local
                                ' columns rely on the per-row zeroing and on bndU1-3, so they
                                ' follow the same boxes as SAPROD. The dollar columns (PrecioI1-3
                                ' and PrecioUI1-3) are written for any positive grid value.
                                If bnd_incluyelotes = 1 Then
                                    If Ctx.Frm.Precio1Calc > 0 Then
                                        VarSTLItem = sepLote & " Precio1 = '" & Replace(CStr(Ctx.Frm.Precio1Calc), ",", ".") & "'"
                                        sepLote = ","
                                    Else
                                        VarSTLItem = ""
                                    End If

                                    ' Lot dollar prices use sepLoteI because they form a separate
                                    ' statement from the local lot prices.
                                    If Ctx.Frm.Precio1Dolar > 0 Then
                                        VarSTLItemI1 = sepLoteI & " PrecioI1 = '" & Replace(CStr(Ctx.Frm.Precio1Dolar), ",", ".") & "'"
                                        sepLoteI = ","
                                    Else
                                        VarSTLItemI1 = ""
                                    End If

                                    If Ctx.Frm.Precio2Dolar > 0 Then
                                        VarSTLItemI2 = sepLoteI & " PrecioI2 = '" & Replace(CStr(Ctx.Frm.Precio2Dolar), ",", ".") & "'"
                                        sepLoteI = ","
                                    Else
                                        VarSTLItemI2 = ""
                                    End If

                                    If Ctx.Frm.Precio3Dolar > 0 Then
                                        VarSTLItemI3 = sepLoteI & " PrecioI3 = '" & Replace(CStr(Ctx.Frm.Precio3Dolar), ",", ".") & "'"
                                        sepLoteI = ","
                                    Else
                                        VarSTLItemI3 = ""
                                    End If

                                    If Ctx.Frm.Precio2Calc > 0 Then
                                        VarSTLItemPL = sepLote & " Precio2 = '" & Replace(CStr(Ctx.Frm.Precio2Calc), ",", ".") & "'"
                                        sepLote = ","
                                    Else
                                        VarSTLItemPL = ""
                                    End If

                                    If Ctx.Frm.Precio3Calc > 0 Then
                                        VarSTLItemPLC = sepLote & " Precio3 = '" & Replace(CStr(Ctx.Frm.Precio3Calc), ",", ".") & "'"
                                        sepLote = ","
                                    Else
                                        VarSTLItemPLC = ""
                                    End If

                                    ' bndU1 guards the use of PrecioU1 because only after
                                    ' conversion does it hold the local amount. Unchecked, it
                                    ' still holds the grid's value.
                                    If bndU1 = 1 And Ctx.Frm.PrecioU1 > 0 Then
                                        VarSTLItemPlu = sepLote & " PrecioU1 = '" & Replace(CStr(Ctx.Frm.PrecioU1), ",", ".") & "'"
                                        sepLote = ","
                                    Else
                                        VarSTLItemPlu = ""
                                    End If

                                    ' PrecioUI1 to PrecioUI3 still hold the grid's values from
                                    ' cells 15 to 17, read before the unit-price conversion.
                                    If Ctx.Frm.PrecioUI1 > 0 Then
                                        VarSTLItemPLU1 = sepLoteI & " PrecioUI1 = '" & Replace(CStr(Ctx.Frm.PrecioUI1), ",", ".") & "'"
                                        sepLoteI = ","
                                    Else
                                        VarSTLItemPLU1 = ""
                                    End If

                                    If Ctx.Frm.PrecioUI2 > 0 Then
                                        VarSTLItemPLU2 = sepLoteI & " PrecioUI2 = '" & Replace(CStr(Ctx.Frm.PrecioUI2), ",", ".") & "'"
                                        sepLoteI = ","
                                    Else
                                        VarSTLItemPLU2 = ""
                                    End If

                                    If Ctx.Frm.PrecioUI3 > 0 Then
                                        VarSTLItemPLU3 = sepLoteI & " PrecioUI3 = '" & Replace(CStr(Ctx.Frm.PrecioUI3), ",", ".") & "'"
                                        sepLoteI = ","
                                    Else
                                        VarSTLItemPLU3 = ""
                                    End If

                                    If bndU2 = 1 And Ctx.Frm.PrecioU2 > 0 Then
                                        VarSTLItemPLU4 = sepLote & " PrecioU2 = '" & Replace(CStr(Ctx.Frm.PrecioU2), ",", ".") & "'"
                                        sepLote = ","
                                    Else
                                        VarSTLItemPLU4 = ""
                                    End If

                                    If bndU3 = 1 And Ctx.Frm.PrecioU3 > 0 Then
                                        VarSTLItemPLU5 = sepLote & " PrecioU3 = '" & Replace(CStr(Ctx.Frm.PrecioU3), ",", ".") & "'"
                                        sepLote = ","
                                    Else
                                        VarSTLItemPLU5 = ""
                                    End If

                                    ' The first SALOTE statement carries the local columns and is
                                    ' built only if at least one of them is present. Its SET list
                                    ' starts with whichever column came first, since sepLote left
                                    ' no leading comma on it.
                                    If VarSTLItem <> "" Or VarSTLItemPL <> "" Or VarSTLItemPLC <> "" Or VarSTLItemPlu <> "" Or VarSTLItemPLU4 <> "" Or VarSTLItemPLU5 <> "" Then
                                        SqlLotes = "UPDATE SALOTE SET " & VarSTLItem & VarSTLItemPL & VarSTLItemPLC & VarSTLItemPlu & VarSTLItemPLU4 & VarSTLItemPLU5 & "  WHERE CodProd = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "';"
                                    End If
                                    ' The dollar lot columns form a second statement, appended
                                    ' only when versionSaintSuc is at least 9070205. Below that
                                    ' value, lots get only their local prices.
                                    If versionSaintSuc >= 9070205 Then
                                        If VarSTLItemI1 <> "" Or VarSTLItemI2 <> "" Or VarSTLItemI3 <> "" Or VarSTLItemPLU1 <> "" Or VarSTLItemPLU2 <> "" Or VarSTLItemPLU3 <> "" Then
                                            SqlLotes += "UPDATE SALOTE SET " & VarSTLItemI1 & VarSTLItemI2 & VarSTLItemI3 & VarSTLItemPLU1 & VarSTLItemPLU2 & VarSTLItemPLU3 & "  WHERE CodProd = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "';"
                                        End If
                                    End If
                                End If

                                ' Products need bndp and at least one column. The SET list joins
                                ' the pieces in a fixed order, each carrying the comma sepProd
                                ' gave it when it was built.
                                If bndp = 1 And (SqlPreCostos <> "" Or SqlPreCostosPro <> "" Or SqlPreCostoAnt <> "" Or SqlPreMd01VES <> "" Or SqlPreMd02VES <> "" Or SqlPreMd03VES <> "" Or SqlCIU1ves <> "" Or SqlCIU2ves <> "" Or SqlCIU3ves <> "" Or varStPrecioI1 <> "" Or varStPrecioI2 <> "" Or varStPrecioI3 <> "") Then ' ACTUALIZACION DE PRODUCTOS
                                    SqlProducto = "UPDATE SAPROD SET " & SqlPreCostos & SqlPreCostosPro & SqlPreCostoAnt & SqlPreMd01VES & SqlPreMd02VES & SqlPreMd03VES & SqlCIU1ves & SqlCIU2ves & SqlCIU3ves & varStPrecioI1 & varStPrecioI2 & varStPrecioI3 & "  WHERE CodProd = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                    ' The SAPROD_10 stamp (Dolar set to Tasa, the current date,
                                    ' and UsuarioSaint) is added only along with a product
                                    ' statement and only for a positive Tasa.
                                    If Ctx.Frm.Tasa > 0 Then
                                        SqlDolar = "UPDATE SAPROD_10 SET Dolar= '" & Replace(CStr(Ctx.Frm.Tasa), ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodProd = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                    End If
                                    If bndOferta = 1 Then
                                        If Ctx.Frm.Oferta1 > 0 Then
                                            SqlActOfer = "UPDATE SAITEO SET Monto = '" & Replace(CStr(Ctx.Frm.Oferta1), ",", ".") & "'  WHERE CodItem = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND TipoOfe='0' AND Medida='1' ;"
                                        End If
                                    End If
                                ElseIf bnds = 1 And (SqlPreCosVesProd <> "" Or SqlPreMd01VES <> "" Or SqlPreMd02VES <> "" Or SqlPreMd03VES <> "" Or varStPrecioI1 <> "" Or varStPrecioI2 <> "" Or varStPrecioI3 <> "") Then ' ACTUALIZACION DE SERVICIOS
                                    ' Services receive only the cost, the three prices and the
                                    ' PrecioI columns. CostPro, CostAnt and the unit prices are
                                    ' not part of the SASERV statement.
                                    SqlProducto = "UPDATE SASERV SET " & SqlPreCosVesProd & SqlPreMd01VES & SqlPreMd02VES & SqlPreMd03VES & varStPrecioI1 & varStPrecioI2 & varStPrecioI3 & " WHERE CodServ = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                    If Ctx.Frm.Tasa > 0 Then
                                        SqlDolar = "UPDATE SASERV_10 SET Dolar= '" & Replace(CStr(Ctx.Frm.Tasa), ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodServ = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' ;"
                                    End If
                                    If bndOferta = 1 Then
                                        If Ctx.Frm.Oferta1 > 0 Then
                                            SqlActOfer = "UPDATE SAITEO SET Monto = '" & Replace(CStr(Ctx.Frm.Oferta1), ",", ".") & "'  WHERE CodItem = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' AND TipoOfe='1' AND Medida='1' ;"
                                        End If
                                    End If
                                End If

                                ' Inside the batch the order is the item, then its _10 stamp, then
                                ' lots, then the offer. Every piece ends in ';', so the pieces run
                                ' as separate statements of one batch.
                                If SqlProducto <> "" Then
                                    batchUpdater.AgregarQuery(SqlProducto)
                                End If

                                If SqlDolar <> "" Then
                                    batchUpdater.AgregarQuery(SqlDolar)
                                End If

                                If SqlLotes <> "" Then
                                    batchUpdater.AgregarQuery(SqlLotes)
                                End If

                                If SqlActOfer <> "" Then
                                    batchUpdater.AgregarQuery(SqlActOfer)
                                End If

                                If SqlTasaOtras <> "" Then
                                    batchUpdater.AgregarQuery(SqlTasaOtras)
                                End If
                                ' Counts every marked VES row that reached the statement step,
                                ' whether or not a statement was added for it.
                                Ctx.Frm.Contador = Ctx.Frm.Contador + 1
                            End If
                        Else
                            ' With a non-VES base, each chosen amount is the base value times
                            ' Tasa, with tax removed by the same rule, and is written at once with
                            ' NonQuery. ActSP_Chk plays no part here and no FormatNumber rounding
                            ' is applied. Example: CostoBase 400 at Tasa 0.025 with no tax removal
                            ' gives Costodolar 10.
                            If var_chkCostos = True Then
                                If Ctx.Frm.CostoBase > 0 Then
                                    If BDIvaCosto = "1" Then ' Si los costos de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.CostoCalc = (Ctx.Frm.CostoBase * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.CostoCalc = (Ctx.Frm.CostoBase * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.CostoCalc = Ctx.Frm.CostoBase * Ctx.Frm.Tasa
                                    End If
                                    ' A cmbTipo value of 1 writes SAPROD_10 by CodProd. Any other
                                    ' value writes SASERV_10 by CodServ.
                                    If Ctx.Frm.frmA.cmbTipo.SelectedValue = 1 Then
                                        NonQuery("UPDATE SAPROD_10 SET Costodolar='" & Replace(CStr(Ctx.Frm.CostoCalc), ",", ".") & "'  WHERE CodProd='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    Else
                                        NonQuery("UPDATE SASERV_10 SET Costodolar='" & Replace(CStr(Ctx.Frm.CostoCalc), ",", ".") & "'  WHERE CodServ='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    End If
                                End If
                            End If

                            ' Precio1Base to Precio3Base become Pvpdolar1 to Pvpdolar3 in the same
                            ' way, each only when its box is checked and the base value is
                            ' positive.
                            If var_chkPrecio1 = True Then
                                If Ctx.Frm.Precio1Base > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Precio1Calc = (Ctx.Frm.Precio1Base * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Precio1Calc = (Ctx.Frm.Precio1Base * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Precio1Calc = Ctx.Frm.Precio1Base * Ctx.Frm.Tasa
                                    End If
                                    If Ctx.Frm.frmA.cmbTipo.SelectedValue = 1 Then
                                        NonQuery("UPDATE SAPROD_10 SET Pvpdolar1='" & Replace(CStr(Ctx.Frm.Precio1Calc), ",", ".") & "' WHERE CodProd='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    Else
                                        NonQuery("UPDATE SASERV_10 SET Pvpdolar1='" & Replace(CStr(Ctx.Frm.Precio1Calc), ",", ".") & "'  WHERE CodServ='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    End If
                                End If
                            End If

                            If var_chkPrecio2 = True Then
                                If Ctx.Frm.Precio2Base > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Precio2Calc = (Ctx.Frm.Precio2Base * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Precio2Calc = (Ctx.Frm.Precio2Base * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Precio2Calc = Ctx.Frm.Precio2Base * Ctx.Frm.Tasa
                                    End If
                                    If Ctx.Frm.frmA.cmbTipo.SelectedValue = 1 Then
                                        NonQuery("UPDATE SAPROD_10 SET Pvpdolar2='" & Replace(CStr(Ctx.Frm.Precio2Calc), ",", ".") & "' WHERE CodProd='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    Else
                                        NonQuery("UPDATE SASERV_10 SET Pvpdolar2='" & Replace(CStr(Ctx.Frm.Precio2Calc), ",", ".") & "'  WHERE CodServ='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    End If
                                End If
                            End If

                            If var_chkPrecio3 = True Then
                                If Ctx.Frm.Precio3Base > 0 Then
                                    If BDIva = "1" Then ' Si los precios de la base de datos están grabados con iva incluido
                                        If Ctx.Frm.TipoIva = 0 Then
                                            Ctx.Frm.Precio3Calc = (Ctx.Frm.Precio3Base * Ctx.Frm.Tasa) / ((Ctx.Frm.PorcentajeIva / 100) + 1)
                                        Else
                                            Ctx.Frm.Precio3Calc = (Ctx.Frm.Precio3Base * Ctx.Frm.Tasa)
                                        End If
                                    Else
                                        Ctx.Frm.Precio3Calc = Ctx.Frm.Precio3Base * Ctx.Frm.Tasa
                                    End If
                                    If Ctx.Frm.frmA.cmbTipo.SelectedValue = 1 Then
                                        NonQuery("UPDATE SAPROD_10 SET Pvpdolar3='" & Replace(CStr(Ctx.Frm.Precio3Calc), ",", ".") & "' WHERE CodProd='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    Else
                                        NonQuery("UPDATE SASERV_10 SET Pvpdolar3='" & Replace(CStr(Ctx.Frm.Precio3Calc), ",", ".") & "'  WHERE CodServ='" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "'  ", CadenaConexSucursal)
                                    End If
                                End If
                            End If

                            ' The Dolar, Fecha and CodUsua stamp is written for every marked row
                            ' in this branch, even when none of the columns above was written.
                            If Ctx.Frm.frmA.cmbTipo.SelectedValue = 1 Then
                                NonQuery("UPDATE SAPROD_10 SET Dolar= '" & Replace(CStr(Ctx.Frm.Tasa), ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodProd = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                            Else
                                NonQuery("UPDATE SASERV_10 SET Dolar= '" & Replace(CStr(Ctx.Frm.Tasa), ",", ".") & "', Fecha=GETDATE(), CodUsua = '" & TextoSql(UsuarioSaint) & "'   WHERE CodServ = '" & TextoSql(Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value) & "' ", CadenaConexSucursal)
                            End If
                            Ctx.Frm.Contador = Ctx.Frm.Contador + 1
                        End If
                    End If
                End If

                ' FilaActual is module-level and counts the rows visited. Example: i = 49 with
                ' Maximum 200 gives 50 / 200 * 100 = 25 "% Completado". A Maximum of 0 shows 0%.
                FilaActual = i + 1
                Ctx.Frm.frmA.ProgressBar2.Value = FilaActual
                total = Ctx.Frm.frmA.ProgressBar2.Maximum
                If total > 0 Then
                    percent = CInt((FilaActual / total) * 100)
                Else
                    percent = 0
                End If
                Ctx.Frm.frmA.lblPanelPorcentaje.Text = percent.ToString & "% Completado"
                Ctx.Frm.frmA.lblPanelPorcentaje.Refresh()
                ' The label shows the code from column 0 of the row just visited, marked or not.
                Ctx.Frm.frmA.lblPanelDescrip.Text = "Procesando el SKU: " & Ctx.Frm.frmA.DataGridView1.Rows(i).Cells(0).Value.ToString
                Ctx.Frm.frmA.lblPanelDescrip.Refresh()
                Progreso.MensajeActual = "Procesando actualización..." & percent.ToString & "% Completado"
                ' DoEvents lets the form repaint the labels and bar between rows while the loop
                ' keeps running.
                Application.DoEvents()
            Next
            ' Sends every gathered statement in one command. With nothing gathered, Flush returns
            ' without opening a connection.
            batchUpdater.Flush()

            ' The shared strings are blanked so that no part of an earlier batch can join the next
            ' one.
            sqla = "" : sqls = "" : sqlc = "" : sqld = "" : SqlIvaM = "" : sqsol = "" : sqlmd = "" : sqlmd01 = ""
            sqlmd02 = "" : sqlmd03 = "" : SqlMdIi = "" : sqlPreSer = "" : Sqls01 = "" : sqlCIU1 = "" : sqlCIU2 = "" : sqlCIU3 = ""
            SqlOfe = "" : Sqlofe1 = "" : Sqlofe1v = "" : SqlPreMl = "" : SqlMtoTaxItem = "" : SqlPreCosAnt = "" : SqlMdIiP = "" : SqlPrecios = ""

            ' The revaluation steps run only for a VES base, and each runs only when its switch is
            ' "1". Each copies Ctx.Frm.Tasa into TasaAct.
            If SiglasIsoBase = "VES" Then
                If ActPresuChk = "1" Then
                    Progreso.MensajeActual = "Actualizando Presupuestos,Pedidos y Documentos en Espera"
                    ' These triggers are turned off during the document revaluation and turned on
                    ' again after it. Sp_Query catches its own errors, so the ENABLE calls are
                    ' reached whether the batch committed or rolled back.
                    NonQuery("DISABLE TRIGGER TGR_DsDashSaFact ON SAFACT", CadenaConexSucursal)
                    NonQuery("DISABLE TRIGGER TGR_DsDashSaItemFac ON SAITEMFAC", CadenaConexSucursal)
                    NonQuery("DISABLE TRIGGER TGR_DsDalmeNia_Safact ON SAFACT", CadenaConexSucursal)
                    NonQuery("DISABLE TRIGGER TGR_Ds_DalmeNia_SaFact ON SAFACT", CadenaConexSucursal)
                    NonQuery("DISABLE TRIGGER TGR_Ds_DalmeNia_SaItemFac ON SAITEMFAC", CadenaConexSucursal)

                    TasaAct = Ctx.Frm.Tasa
                    ' Every amount of documents E, F and G stored at a Factor above 1 is brought
                    ' to the new rate. Example: Monto 3650 at Factor 36.5 with TasaAct 40 becomes
                    ' round(3650 / 36.5 * 40, 2) = 4000.00. Zero amounts are skipped.
                    sqla = "UPDATE SAFACT SET Monto = round(((Monto/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND Monto > 0 AND Factor > 1 ;"
                    sqls = "UPDATE SAFACT SET MtoTax = round(((MtoTax/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND MtoTax > 0 AND Factor > 1 ;"
                    sqlc = "UPDATE SAFACT SET Fletes = round(((Fletes/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND Fletes > 0 AND Factor > 1 ;"
                    sqld = "UPDATE SAFACT SET TGravable = round(((TGravable/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND TGravable > 0 AND Factor > 1 ;"
                    SqlIvaM = "UPDATE SAFACT SET TExento = round(((TExento/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND TExento > 0 AND Factor > 1 ;"
                    sqsol = "UPDATE SAFACT SET CostoPrd = round(((CostoPrd/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND CostoPrd > 0 AND Factor > 1 ;"
                    sqlmd = "UPDATE SAFACT SET CostoSrv = round(((CostoSrv/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND CostoSrv > 0 AND Factor > 1  ;"
                    sqlmd01 = "UPDATE SAFACT SET DesctoP = round(((DesctoP/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND DesctoP > 0 AND Factor > 1  ;"
                    sqlmd02 = "UPDATE SAFACT SET MtoTotal = round(((MtoTotal/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND MtoTotal > 0 AND Factor > 1 ;"
                    sqlmd03 = "UPDATE SAFACT SET Contado = round(((Contado/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND Contado > 0 AND Factor > 1 ;"
                    SqlMdIi = "UPDATE SAFACT SET Credito = round(((Credito/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND Credito > 0 AND Factor > 1 ;"
                    sqlPreSer = "UPDATE SAFACT SET Cambio = round(((Cambio/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND Cambio > 0 AND Factor > 1 ;"
                    Sqls01 = "UPDATE SAFACT SET Descto1 = round(((Descto1/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND Descto1 > 0 AND Factor > 1 ;"
                    sqlCIU1 = "UPDATE SAFACT SET Descto2 = round(((Descto2/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND Descto2 > 0 AND Factor > 1  ;"
                    sqlCIU2 = "UPDATE SAFACT SET TotalPrd = round(((TotalPrd/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND TotalPrd > 0 AND Factor > 1 ;"
                    sqlCIU3 = "UPDATE SAFACT SET TotalSrv = round(((TotalSrv/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoFac IN ('E','F','G') AND TotalSrv > 0 AND Factor > 1 ;"
                    ' The item lines get their document's Factor through the SAFACT subquery, so
                    ' each line is revalued with the same rate as its header.
                    SqlOfe = "UPDATE SAITEMFAC SET SAITEMFAC.TotalItem = round(((SAITEMFAC.TotalItem/T2.Factor) * " & Replace(CStr(TasaAct), ",", ".") & " ),2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.TotalItem > 0 AND T2.Factor > 1 ;"
                    Sqlofe1 = "UPDATE SAITEMFAC SET SAITEMFAC.Costo = round(((SAITEMFAC.Costo/T2.Factor) * " & Replace(CStr(TasaAct), ",", ".") & " ),2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.Costo > 0 AND T2.Factor > 1 ;"
                    Sqlofe1v = "UPDATE SAITEMFAC SET SAITEMFAC.Precio = round(((SAITEMFAC.Precio/T2.Factor) * " & Replace(CStr(TasaAct), ",", ".") & " ),2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.Precio > 0 AND T2.Factor > 1 ;"
                    SqlPreMl = "UPDATE SAITEMFAC SET SAITEMFAC.Descto = round(((SAITEMFAC.Descto/T2.Factor) * " & Replace(CStr(TasaAct), ",", ".") & " ),2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.Descto > 0 AND T2.Factor > 1 ;"
                    SqlMtoTaxItem = "UPDATE SAITEMFAC SET SAITEMFAC.MtoTax = round(((SAITEMFAC.MtoTax/T2.Factor) * " & Replace(CStr(TasaAct), ",", ".") & " ),2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.MtoTax > 0 AND T2.Factor > 1 ;"
                    SqlPreCosAnt = "UPDATE SAITEMFAC SET SAITEMFAC.PriceO = round(((SAITEMFAC.PriceO/T2.Factor) * " & Replace(CStr(TasaAct), ",", ".") & " ),2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.PriceO > 0 AND T2.Factor > 1 ;"
                    SqlMdIiP = "UPDATE SAITEMFAC SET SAITEMFAC.MtoTaxO = round(((SAITEMFAC.MtoTaxO/T2.Factor) * " & Replace(CStr(TasaAct), ",", ".") & " ),2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.MtoTaxO > 0 AND T2.Factor > 1 ;"
                    ' This must stay last. Every statement before it divides by the old Factor,
                    ' and once Factor holds TasaAct, the amounts would be divided and multiplied
                    ' by the same rate and not move.
                    SqlPrecios = "UPDATE SAFACT SET Factor= round('" & Replace(CStr(TasaAct), ",", ".") & "',2) WHERE TipoFac IN ('E','F','G') AND Factor > 0 ;"

                    Dim spactSaFact As New SP_Ds_UpdateSaprodSaserv
                    ' The whole set goes as one batch in one transaction, so the headers, the
                    ' lines and the Factor change together or not at all.
                    spactSaFact.Sp_SQLQry = sqla & sqls & sqlc & sqld & SqlIvaM & sqsol & sqlmd & sqlmd01 & sqlmd02 & sqlmd03 & SqlMdIi & sqlPreSer & Sqls01 & sqlCIU1 & sqlCIU2 & sqlCIU3 & SqlOfe & Sqlofe1 & Sqlofe1v & SqlPreMl & SqlMtoTaxItem & SqlPreCosAnt & SqlMdIiP & SqlPrecios
                    If spactSaFact.Sp_Query = True Then
                    Else
                        ' On failure, only the progress text shows the error, and the pass
                        ' continues with the next step.
                        Progreso.MensajeActual = spactSaFact.errormensaje
                    End If
                    NonQuery("ENABLE TRIGGER TGR_DsDashSaFact ON SAFACT", CadenaConexSucursal)
                    NonQuery("ENABLE TRIGGER TGR_DsDashSaItemFac ON SAITEMFAC", CadenaConexSucursal)
                    NonQuery("ENABLE TRIGGER TGR_DsDalmeNia_Safact ON SAFACT", CadenaConexSucursal)
                    NonQuery("ENABLE TRIGGER TGR_Ds_DalmeNia_SaFact ON SAFACT", CadenaConexSucursal)
                    NonQuery("ENABLE TRIGGER TGR_Ds_DalmeNia_SaItemFac ON SAITEMFAC", CadenaConexSucursal)
                    ' Pauses this thread for two seconds, while Progreso.MensajeActual still holds
                    ' this step's message.
                    Thread.Sleep(2000)
                End If

                If ActSAACXC = "1" Then
                    TasaAct = Ctx.Frm.Tasa
                    Progreso.MensajeActual = "Actualizando las Cuentas por Cobrar ( CxC )"
                    ' Receivables of TipoCxC 10 still at Factor 1 first take the Factor of the
                    ' SAFACT document with the same NumeroD, so that the next steps' Factor > 1
                    ' filter includes them.
                    sqla = "UPDATE SAACXC SET SAACXC.Factor = round(T2.Factor,2) FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT ) T2 WHERE SAACXC.TipoCxC = 10 And SAACXC.NumeroD = T2.NumeroD And SAACXC.Factor = 1 AND T2.Factor > 1 ;"
                    ' Example: Saldo 3650 with Factor 1 copied to 36.5 and TasaAct 40. Saldo
                    ' becomes 4000.00, then Factor becomes 40.00, then SaldoMEx becomes 4000 / 40
                    ' = 100.00 where it was still 0. SaldoMEx must come after both Saldo and
                    ' Factor have changed.
                    sqls = "UPDATE SAACXC SET Saldo = round(((Saldo/Factor) * " & Replace(CStr(TasaAct), ",", ".") & "),2) WHERE TipoCxc = '10' AND Saldo > 0 AND Factor > 1 ;"
                    sqlc = "UPDATE SAACXC SET Factor = round('" & Replace(CStr(TasaAct), ",", ".") & "',2) WHERE TipoCxc = '10' AND Saldo > 0 AND Factor > 1 ;"
                    ' Rows that already carry a SaldoMEx keep it. Only zero values are filled from
                    ' the new balance and rate.
                    sqld = "UPDATE SAACXC SET SaldoMEx = round((Saldo/Factor),2) WHERE TipoCxc = '10' AND Saldo > 0 AND Factor > 1 AND SaldoMEx = 0 ;"
                    Dim spactSAACXC As New SP_Ds_UpdateSaprodSaserv
                    ' The four statements run in the order written, in one transaction through
                    ' Sp_Query.
                    spactSAACXC.Sp_SQLQry = sqla & sqls & sqlc & sqld
                    If spactSAACXC.Sp_Query = True Then
                    Else
                        Progreso.MensajeActual = spactSAACXC.errormensaje
                    End If
                    Thread.Sleep(2000)
                End If

                If ActSAACXP = "1" Then
                    TasaAct = Ctx.Frm.Tasa
                    Progreso.MensajeActual = "Actualizando las Cuentas por Pagar  ( CxP )"
                    ' Payables follow the same four steps as the receivables, but they match
                    ' SACOMP by NumeroD and CodProv and leave out suppliers whose TipoPrv is 1.
                    sqla = "
                                                        UPDATE SAACXP 
                                                        SET SAACXP.Factor = ROUND(T2.Factor, 2)
                                                        FROM SAACXP
                                                        INNER JOIN SAPROV ON SAPROV.CodProv = SAACXP.CodProv
                                                        INNER JOIN (SELECT Factor, TipoCom, NumeroD, CodProv FROM SACOMP) T2 
                                                            ON SAACXP.NumeroD = T2.NumeroD AND SAACXP.CodProv = T2.CodProv
                                                        WHERE SAACXP.TipoCxP = 10
                                                          AND SAACXP.Factor = 1 
                                                          AND T2.Factor > 1
                                                          AND SAPROV.TipoPrv <> 1;
                                                    "

                    ' As with receivables: a Saldo of 3650 at Factor 36.5 becomes 4000.00 at
                    ' TasaAct 40, before the Factor itself is changed.
                    sqls = "
                                                        UPDATE SAACXP
                                                        SET SAACXP.Saldo = ROUND(((SAACXP.Saldo / SAACXP.Factor) * " & Replace(CStr(TasaAct), ",", ".") & "), 2)
                                                        FROM SAACXP
                                                        INNER JOIN SAPROV ON SAPROV.CodProv = SAACXP.CodProv
                                                        WHERE SAACXP.TipoCxp = 10
                                                          AND SAACXP.Saldo > 0 
                                                          AND SAACXP.Factor > 1
                                                          AND SAPROV.TipoPrv <> 1;
                                                    "

                    sqlc = "
                                                        UPDATE SAACXP
                                                        SET SAACXP.Factor = ROUND(" & Replace(CStr(TasaAct), ",", ".") & ", 2)
                                                        FROM SAACXP
                                                        INNER JOIN SAPROV ON SAPROV.CodProv = SAACXP.CodProv
                                                        WHERE SAACXP.TipoCxp = 10
                                                          AND SAACXP.Saldo > 0 
                                                          AND SAACXP.Factor > 1
                                                          AND SAPROV.TipoPrv <> 1;
                                                    "

                    ' Runs after the Factor change, so it divides the new Saldo by the new rate,
                    ' and only where SaldoMEx is still 0.
                    sqld = "
                                                        UPDATE SAACXP
                                                        SET SaldoMEx = ROUND((Saldo / Factor), 2)
                                                        FROM SAACXP
                                                        INNER JOIN SAPROV ON SAPROV.CodProv = SAACXP.CodProv
                                                        WHERE TipoCxp = 10
                                                          AND Saldo > 0 
                                                          AND Factor > 1 
                                                          AND SaldoMEx = 0
                                                          AND SAPROV.TipoPrv <> 1;
                            "

                    Dim spactSAACXP As New SP_Ds_UpdateSaprodSaserv
                    ' Either all four payable statements stay or none does. A failure shows up
                    ' only in Progreso.MensajeActual.
                    spactSAACXP.Sp_SQLQry = sqla & sqls & sqlc & sqld
                    If spactSAACXP.Sp_Query = True Then
                    Else
                        Progreso.MensajeActual = spactSAACXP.errormensaje
                    End If
                    Thread.Sleep(2000)
                End If
            End If

            ' Reached even when a revaluation batch failed, so this message replaces any error
            ' text after the final pause.
            Progreso.MensajeActual = "Actualización Completada. Finalizando proceso..."
            Call Thread.Sleep(2000)
        End Sub

        ''' <summary>
        ''' Turns a grid or table value into text for a quoted SQL literal. Nothing and DBNull give
        ''' "", and each single quote is doubled, so A'B becomes A''B and stays inside the quotes.
        ''' </summary>
        Private Shared Function TextoSql(valor As Object) As String
            If valor Is Nothing OrElse IsDBNull(valor) Then Return ""
            Return Replace(CStr(valor), "'", "''")
        End Function

    End Class
End Class
