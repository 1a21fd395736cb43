Partial Public Class frmAjusteInventario
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the form, asks for confirmation, then walks every grid row. For each row it
    ''' computes new prices according to the adjustment type in cmbAjuste, builds one batch of
    ''' UPDATE statements and sends it through SP_Ds_UpdateSaprodSaserv. After the last row it
    ''' writes one audit record and reports how many batches ran. Type 1 adds a percentage to a base
    ''' chosen per price. Type 2 divides by (100 - percentage)/100. Type 4 multiplies by the typed
    ''' value. Any other nonzero type subtracts a percentage.
    ''' </summary>
    Private Sub btnProcesar_Click(sender As Object, e As EventArgs) Handles btnProcesar.Click

        ' With an empty grid there is nothing to adjust, so the handler stops before any database
        ' work or confirmation prompt.
        If DataGridView1.Rows.Count = 0 Then
            MessageBox.Show("Debe seleccionar los productos o servicios a actualizar.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' A SelectedValue of 0 means no adjustment type is chosen. The chosen value later decides
        ' between the 1, 2 and 4 branches and the fallback branch inside the row loop.
        If cmbAjuste.SelectedValue = 0 Then
            MessageBox.Show("Debe seleccionar el tipo de ajuste.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' Passes when at least one of the three main percentages is nonzero. The U1 to U3 boxes
        ' take no part in this check, so a run that fills only the U boxes stops here. CDbl reads
        ' the text with the current culture, unlike the invariant-culture parse used after
        ' confirmation.
        If CDbl(txtPrecio1.Text) = 0 And CDbl(txtPrecio2.Text) = 0 And CDbl(txtPrecio3.Text) = 0 Then
            MessageBox.Show("Debe colocar el porcentaje en alguno de los precios.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If

        ' The three main boxes are checked in order. The first box that EsPorcentajeValido rejects
        ' gets its text selected and focus so the user can retype it at once. Later boxes are not
        ' checked until the earlier one passes.
        If Not EsPorcentajeValido(txtPrecio1.Text) Then
            MessageBox.Show("El rango de utilidad es del 1 al 99 en Precio 1.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPrecio1.SelectAll()
            txtPrecio1.Focus()
            Exit Sub
        End If

        ' Same check as for Precio 1, applied to the second box with its own message and focus.
        If Not EsPorcentajeValido(txtPrecio2.Text) Then
            MessageBox.Show("El rango de utilidad es del 1 al 99 en Precio 2.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPrecio2.SelectAll()
            txtPrecio2.Focus()
            Exit Sub
        End If

        ' Same check for the third box; only after all three pass is the confirmation shown.
        If Not EsPorcentajeValido(txtPrecio3.Text) Then
            MessageBox.Show("El rango de utilidad es del 1 al 99 en Precio 3.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Error)
            txtPrecio3.SelectAll()
            txtPrecio3.Focus()
            Exit Sub
        End If

        ' Only a Yes answer runs the update. Any other answer leaves the handler with nothing
        ' changed and the form as it was.
        If MessageBox.Show("Esta seguro de actualizar?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then


            ' Precio1 to Precio3, PrecioU1, PU2 and PU3 hold the new prices for the current row.
            ' preciototal, P2 and P3 hold the bases that the Precio combos choose in adjustment
            ' type 1.
            Dim Precio1 As Double = 0
            Dim Precio2 As Double = 0
            Dim Precio3 As Double = 0
            Dim PrecioU1 As Double = 0
            Dim preciototal As Double = 0

            ' Current prices read from the grid for each row: PrecioViejo1 from cell 6,
            ' PrecioViejo2 and PrecioViejo3 from cells 7 and 8, PrecioViejoU1 from cell 9, and
            ' PrecioViejoU2 to PrecioViejoU4 from cells 15 to 17.
            Dim PrecioViejo1 As Double = 0
            Dim PrecioViejo2 As Double = 0
            Dim PrecioViejo3 As Double = 0
            Dim PrecioViejoU1 As Double = 0
            Dim PrecioViejoU2 As Double = 0
            Dim PrecioViejoU3 As Double = 0
            Dim PrecioViejoU4 As Double = 0
            ' The six percentages are parsed once before the loop, so every row is adjusted with
            ' the same values.
            Dim porcenganancia1 As Decimal = 0
            Dim porcenganancia2 As Decimal = 0
            Dim porcenganancia3 As Decimal = 0
            Dim porcengananciaU1 As Decimal = 0
            Dim porcengananciaU2 As Decimal = 0
            Dim porcengananciaU3 As Decimal = 0
            Dim Decimales As Integer = 0
            Dim PrecioCosto As Double = 0

            Dim P2 As Double = 0
            Dim P3 As Double = 0
            Dim PU2 As Double = 0
            Dim PU3 As Double = 0

            ' Parsing with the invariant culture and NumberStyles.Number expects a dot as the
            ' decimal separator, so "12.5" gives 12.5. The U boxes are parsed without passing
            ' through EsPorcentajeValido.
            porcenganancia1 = Decimal.Parse(txtPrecio1.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)
            porcenganancia2 = Decimal.Parse(txtPrecio2.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)
            porcenganancia3 = Decimal.Parse(txtPrecio3.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)

            porcengananciaU1 = Decimal.Parse(txtPrecioU1.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)
            porcengananciaU2 = Decimal.Parse(txtPrecioU2.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)
            porcengananciaU3 = Decimal.Parse(txtPrecioU3.Text, System.Globalization.NumberStyles.Number, System.Globalization.CultureInfo.InvariantCulture)
            ' ContEMP counts rows whose batch Sp_Query accepted. Rows that produce no statements
            ' are not counted.
            Dim ContEMP As Integer = 0
            ' SaltoLinea gathers every UPDATE statement for one row, so each row reaches the
            ' database in a single call.
            Dim SaltoLinea As String = ""
            ' The wait cursor shows while the loop keeps the UI thread busy. It is set back to the
            ' default after the loop ends normally.
            Cursor.Current = Cursors.WaitCursor

            ' Maximum equals the row count. Value is set to Item + 1 after each row, so the bar
            ' fills exactly when the last row is done.
            ProgressBar1.Maximum = DataGridView1.RowCount
            ProgressBar1.Value = 0

            For Item As Integer = 0 To DataGridView1.RowCount - 1

                ' Cleared at the start of each row so a batch holds only that row's statements.
                SaltoLinea = ""
                ' Cell values are converted implicitly to Double, so the columns at these
                ' positions are expected to hold numbers.
                PrecioViejo1 = DataGridView1.Rows(Item).Cells(6).Value
                PrecioViejo2 = DataGridView1.Rows(Item).Cells(7).Value
                PrecioViejo3 = DataGridView1.Rows(Item).Cells(8).Value
                PrecioViejoU1 = DataGridView1.Rows(Item).Cells(9).Value
                PrecioViejoU2 = DataGridView1.Rows(Item).Cells(15).Value
                PrecioViejoU3 = DataGridView1.Rows(Item).Cells(16).Value
                PrecioViejoU4 = DataGridView1.Rows(Item).Cells(17).Value
                Decimales = DataGridView1.Rows(Item).Cells(13).Value
                PrecioCosto = DataGridView1.Rows(Item).Cells(14).Value
                ' Doubling single quotes lets the item code sit inside a quoted SQL literal.
                ' Appending "" turns a Nothing cell value into an empty string before Replace.
                Dim CodigoItem As String = Replace(DataGridView1.Rows(Item).Cells(0).Value & "", "'", "''")
                ' The computed prices start at zero for every row, so a price that does not
                ' qualify on this row keeps no value from an earlier row.
                Precio1 = 0
                Precio2 = 0
                Precio3 = 0
                PrecioU1 = 0
                PU2 = 0
                PU3 = 0

                ' Type 1: each new price is its base plus the given percentage of that base.
                If cmbAjuste.SelectedValue = 1 Then

                    ' cmbPrecio1, cmbPrecio2 and cmbPrecio3 choose their bases independently.
                    ' Value 1 uses cell 7, value 2 uses cell 8 and value 3 uses cell 9. For
                    ' example, cmbPrecio2 = 3 makes Precio 2 grow from the value in cell 9.
                    If cmbPrecio1.SelectedValue = 1 Then
                        preciototal = PrecioViejo2
                    End If
                    If cmbPrecio1.SelectedValue = 2 Then
                        preciototal = PrecioViejo3
                    End If
                    If cmbPrecio1.SelectedValue = 3 Then
                        preciototal = PrecioViejoU1
                    End If
                    If cmbPrecio2.SelectedValue = 1 Then
                        P2 = PrecioViejo2
                    End If
                    If cmbPrecio2.SelectedValue = 2 Then
                        P2 = PrecioViejo3
                    End If
                    If cmbPrecio2.SelectedValue = 3 Then
                        P2 = PrecioViejoU1
                    End If
                    If cmbPrecio3.SelectedValue = 1 Then
                        P3 = PrecioViejo2
                    End If
                    If cmbPrecio3.SelectedValue = 2 Then
                        P3 = PrecioViejo3
                    End If
                    If cmbPrecio3.SelectedValue = 3 Then
                        P3 = PrecioViejoU1
                    End If

                    ' Base and percentage must both be positive. A base of 50 with 20 gives 50 +
                    ' 50 * 20 / 100 = 60. When the condition fails, Precio1 stays 0 and the
                    ' matching guard further down adds no statement.
                    If preciototal > 0 And porcenganancia1 > 0 Then
                        Precio1 = preciototal + (preciototal * porcenganancia1 / 100)
                    End If

                    ' Precio 2 follows the same rule on the base picked by cmbPrecio2, with the
                    ' second percentage.
                    If P2 > 0 And porcenganancia2 > 0 Then
                        Precio2 = P2 + (P2 * porcenganancia2 / 100)
                    End If

                    ' Precio 3 does the same with the base from cmbPrecio3 and the third
                    ' percentage.
                    If P3 > 0 And porcenganancia3 > 0 Then
                        Precio3 = P3 + (P3 * porcenganancia3 / 100)
                    End If

                    ' The U prices in type 1 use fixed bases instead of the combos: U1 grows from
                    ' cell 15, U2 from cell 16 and U3 from cell 17. For example, cell 15 = 40 with
                    ' 10 gives 44.
                    If PrecioViejoU2 > 0 And porcengananciaU1 > 0 Then
                        PrecioU1 = PrecioViejoU2 + (PrecioViejoU2 * porcengananciaU1 / 100)
                    End If

                    If PrecioViejoU3 > 0 And porcengananciaU2 > 0 Then
                        PU2 = PrecioViejoU3 + (PrecioViejoU3 * porcengananciaU2 / 100)
                    End If

                    If PrecioViejoU4 > 0 And porcengananciaU3 > 0 Then
                        PU3 = PrecioViejoU4 + (PrecioViejoU4 * porcengananciaU3 / 100)
                    End If
                    ' Repeats the condition used to compute Precio1, so the statement is added
                    ' only when a price was actually computed.
                    If preciototal > 0 And porcenganancia1 > 0 Then
                        ' cmbTipo value 1 writes to the product tables keyed by CodProd. Any other
                        ' value writes to the service tables keyed by CodServ.
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            ' Replace turns the Double into text with the current culture and
                            ' swaps a comma decimal separator for a dot. In a comma culture, 60,5
                            ' becomes '60.5'. The value is sent as a quoted string.
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            ' The _10 table is always updated. The base table gets the same price
                            ' only when ExisteCampoTabla returns True for that table and column,
                            ' and this check repeats for every row and price.
                            If ExisteCampoTabla("SAPROD", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If


                    ' Same pattern for the second price: PvpDolar2 in the _10 table and PrecioI2
                    ' in the base table when that column is reported present.
                    If P2 > 0 And porcenganancia2 > 0 Then
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "'  "
                            End If
                        End If
                    End If

                    ' Same pattern for the third price, PvpDolar3 and PrecioI3.
                    If P3 > 0 And porcenganancia3 > 0 Then
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If

                    ' Products update the U column in both tables. Services update it only in
                    ' SASERV_10, and this holds in every branch for U1 to U3.
                    If PrecioViejoU2 > 0 And porcengananciaU1 > 0 Then
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If

                    ' U2 follows the U1 pattern with PU2 and the PvpDolarU2 and PrecioIU2 columns.
                    If PrecioViejoU3 > 0 And porcengananciaU2 > 0 Then
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If


                    ' U3 follows the same pattern with PU3 and the PvpDolarU3 and PrecioIU3
                    ' columns.
                    If PrecioViejoU4 > 0 And porcengananciaU3 > 0 Then
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If

                ElseIf cmbAjuste.SelectedValue = 2 Then


                    ' Type 2 derives every price from cell 6 alone, dividing by one minus the
                    ' percentage. Cell 6 = 80 with 20 gives 80 / ((100 - 20) / 100) = 80 / 0.8 =
                    ' 100, so the percentage is the share of the new price above the cell 6 value.
                    If PrecioViejo1 > 0 And porcenganancia1 > 0 Then
                        Precio1 = PrecioViejo1 / ((100 - porcenganancia1) / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "'  "
                            End If
                        End If
                    End If

                    ' Same base, cell 6, with the second percentage. For example, 80 with 25 gives
                    ' 80 / 0.75, about 106.67.
                    If PrecioViejo1 > 0 And porcenganancia2 > 0 Then
                        Precio2 = PrecioViejo1 / ((100 - porcenganancia2) / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If

                    ' Precio 3 again starts from cell 6 and uses the third percentage.
                    If PrecioViejo1 > 0 And porcenganancia3 > 0 Then
                        Precio3 = PrecioViejo1 / ((100 - porcenganancia3) / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If

                    ' In type 2 the U prices also start from cell 6, not from cells 15 to 17 as in
                    ' types 1 and the fallback.
                    If PrecioViejo1 > 0 And porcengananciaU1 > 0 Then
                        PrecioU1 = PrecioViejo1 / ((100 - porcengananciaU1) / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If

                    ' U2 uses cell 6 with the U2 percentage and the same division.
                    If PrecioViejo1 > 0 And porcengananciaU2 > 0 Then
                        PU2 = PrecioViejo1 / ((100 - porcengananciaU2) / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If

                    ' U3 uses cell 6 with the U3 percentage and the same division.
                    If PrecioViejo1 > 0 And porcengananciaU3 > 0 Then
                        PU3 = PrecioViejo1 / ((100 - porcengananciaU3) / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If
                ElseIf cmbAjuste.SelectedValue = 4 Then
                    ' Type 4 multiplies cell 6 by the typed value as a factor, not as a
                    ' percentage. Cell 6 = 10 with 1.5 gives 15, while 20 gives 200.
                    If PrecioViejo1 > 0 And porcenganancia1 > 0 Then
                        Precio1 = PrecioViejo1 * porcenganancia1
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "'  "
                            End If
                        End If
                    End If
                    ' Precio 2 is cell 6 times the second box's value.
                    If PrecioViejo1 > 0 And porcenganancia2 > 0 Then
                        Precio2 = PrecioViejo1 * porcenganancia2
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If
                    ' Precio 3 is cell 6 times the third box's value.
                    If PrecioViejo1 > 0 And porcenganancia3 > 0 Then
                        Precio3 = PrecioViejo1 * porcenganancia3
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If
                    ' The U prices in type 4 are also cell 6 times their own box's value.
                    If PrecioViejo1 > 0 And porcengananciaU1 > 0 Then
                        PrecioU1 = PrecioViejo1 * porcengananciaU1
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If
                    ' U2 is cell 6 times the U2 box's value.
                    If PrecioViejo1 > 0 And porcengananciaU2 > 0 Then
                        PU2 = PrecioViejo1 * porcengananciaU2
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If
                    ' U3 is cell 6 times the U3 box's value.
                    If PrecioViejo1 > 0 And porcengananciaU3 > 0 Then
                        PU3 = PrecioViejo1 * porcengananciaU3
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If
                Else
                    ' Any other nonzero type subtracts the percentage from each price's own
                    ' current value. Precio 1 is taken from cell 7, so 200 with 10 gives 200 - 20
                    ' = 180.
                    If PrecioViejo2 > 0 And porcenganancia1 > 0 Then
                        Precio1 = PrecioViejo2 - (PrecioViejo2 * porcenganancia1 / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI1='" & Replace(Precio1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI1='" & Replace(Precio1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If
                    ' Precio 2 is reduced from cell 8 by the second percentage.
                    If PrecioViejo3 > 0 And porcenganancia2 > 0 Then
                        Precio2 = PrecioViejo3 - (PrecioViejo3 * porcenganancia2 / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI2='" & Replace(Precio2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI2='" & Replace(Precio2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If
                    ' Precio 3 is reduced from cell 9 by the third percentage.
                    If PrecioViejoU1 > 0 And porcenganancia3 > 0 Then
                        Precio3 = PrecioViejoU1 - (PrecioViejoU1 * porcenganancia3 / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioI3='" & Replace(Precio3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolar3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SASERV", "PrecioI3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SASERV SET PrecioI3='" & Replace(Precio3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                            End If
                        End If
                    End If


                    ' The U prices are reduced from cells 15 to 17. Cell 15 = 50 with 10 gives a
                    ' U1 of 45.
                    If PrecioViejoU2 > 0 And porcengananciaU1 > 0 Then
                        PrecioU1 = PrecioViejoU2 - (PrecioViejoU2 * porcengananciaU1 / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU1") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU1='" & Replace(PrecioU1, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU1='" & Replace(PrecioU1, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If

                    ' U2 is reduced from cell 16 by the U2 percentage.
                    If PrecioViejoU3 > 0 And porcengananciaU2 > 0 Then
                        PU2 = PrecioViejoU3 - (PrecioViejoU3 * porcengananciaU2 / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU2") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU2='" & Replace(PU2, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU2='" & Replace(PU2, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If
                    ' U3 is reduced from cell 17 by the U3 percentage.
                    If PrecioViejoU4 > 0 And porcengananciaU3 > 0 Then
                        PU3 = PrecioViejoU4 - (PrecioViejoU4 * porcengananciaU3 / 100)
                        If cmbTipo.SelectedValue = 1 Then 'es Producto
                            SaltoLinea = SaltoLinea + "UPDATE SAPROD_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            If ExisteCampoTabla("SAPROD", "PrecioIU3") Then
                                SaltoLinea = SaltoLinea + "UPDATE SAPROD SET PrecioIU3='" & Replace(PU3, ",", ".") & "' WHERE CodProd='" & CodigoItem & "';  "
                            End If
                        Else
                            SaltoLinea = SaltoLinea + "UPDATE SASERV_10 SET PvpDolarU3='" & Replace(PU3, ",", ".") & "'  WHERE CodServ='" & CodigoItem & "';  "
                        End If
                    End If
                End If

                ' A row where no price qualified sends nothing and does not add to ContEMP.
                If SaltoLinea <> "" Then
                    ' A new object is created for each row. The whole batch string goes in through
                    ' Sp_SQLQry and is run by Sp_Query.
                    Dim sp As New SP_Ds_UpdateSaprodSaserv
                    sp.Sp_SQLQry = SaltoLinea
                    ' A True result counts the row as updated.
                    If sp.Sp_Query Then
                        ContEMP += 1
                    Else
                        ' On False, errormensaje is shown and the handler leaves. Rows already
                        ' sent keep their new prices. The remaining rows, the audit record, the
                        ' cursor reset and the final summary are skipped.
                        MessageBox.Show(sp.errormensaje, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Exit Sub
                    End If
                End If

                ' The audit record is written once, on the last iteration, so it exists only when
                ' every earlier batch succeeded.
                If Item = DataGridView1.RowCount - 1 Then
                    Dim strInsert As String
                    ' Records user, host, adjustment type, company, item type and the six
                    ' percentage texts as typed. "Cantidad Actualizada" is the grid row count, not
                    ' ContEMP. Combo texts and login values have single quotes doubled; the
                    ' percentage texts are inserted unchanged.
                    strInsert = "Insert Into DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) 
                                          Values 
                                         ( '" & Replace(CodUsuaLogin, "'", "''") & "',
                                          '" & Replace(strHost, "'", "''") & "', 
                                          GETDATE(),
                                          'Ajuste de Inventario por " & Replace(cmbAjuste.Text, "'", "''") & " 
Empresa: " & Replace(cmbEmpresa.Text, "'", "''") & "
Tipo: " & Replace(cmbTipo.Text, "'", "''") & "
Cantidad Actualizada: " & DataGridView1.RowCount & "
 % Precio 1: " & txtPrecio1.Text & "
 % Precio 2: " & txtPrecio2.Text & "
 % Precio 3: " & txtPrecio3.Text & "
 % Precio U1: " & txtPrecioU1.Text & "
 % Precio U2: " & txtPrecioU2.Text & "
 % Precio U3: " & txtPrecioU3.Text & "  ',
                                          '0',
                                          '0',
                                          GETDATE()
                                          ,'PROCESOS / INVENTARIO / AJUSTE DE PRECIOS',
                                          '" & Replace(cmbEmpresa.Text, "'", "''") & "' 
                                        ) "
                    ' Runs the insert through BaseDatos.NonQuery with the CadenaConexSucursal
                    ' connection string, apart from the object used for the price batches.
                    BaseDatos.NonQuery(strInsert, CadenaConexSucursal)
                End If

                ' Value reaches Maximum on the last row, matching the bound set before the loop.
                ProgressBar1.Value = Item + 1
                Dim Maximum As Integer = ProgressBar1.Maximum
                Dim Porcentaje As Integer
                ' Guards the division against a zero Maximum.
                If Maximum > 0 Then
                    ' With 10 rows at index 4: (5 / 10) * 100 = 50. CType rounds the Double to the
                    ' nearest Integer.
                    Porcentaje = CType((CDbl(Item + 1) / CDbl(Maximum)) * 100, Integer)
                Else
                    Porcentaje = 0
                End If
                lblPorcentaje.Text = Porcentaje.ToString & "%"
                ' Refresh repaints the label right away. The loop holds the UI thread, so without
                ' it the intermediate percentages would not appear.
                lblPorcentaje.Refresh()
            Next

            ' Reached only when the loop finishes without a failed batch.
            Cursor.Current = Cursors.Default
            ' Reports ContEMP and tells the user to run the price rate update separately.
            MessageBox.Show("Se actualizarón: " & ContEMP & " Registros. Debe ir al Menú Actualizar Precios y correr la tasa en $.", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)

            ' Limpiar is called only after a confirmed run that processed every row.
            Call Limpiar()

        End If
    End Sub

End Class
