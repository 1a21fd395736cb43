''' <summary>
''' Runs a one-time rescaling of stored amounts to the current exchange rate when its timer fires.
''' The field valorf picks the batch: invoice headers and items (0), receivable balances in SAACXC
''' (1), or payable balances in SAACXP (2). Each batch divides an amount by the row's old Factor,
''' multiplies it by the new rate from TasaLiteral, and then stores that rate in Factor. All
''' statements go to SP_Ds_UpdateSaprodSaserv as one semicolon-joined text. The form closes itself
''' after the chosen batch succeeds, and stays open with a warning on a bad rate or a failed query.
''' </summary>
Public NotInheritable Class frmEspera
    ''' <summary>
    ''' Selects the batch run on the tick: 0, 1 or 2 as above; any other value runs no update and
    ''' the form just closes.
    ''' </summary>
    Public valorf As Integer = 0
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick


        ' Stopping first makes the tick handler run its batch once instead of on every interval.
        Timer1.Stop()
        Dim ConsultaSQL As String = ""
        Dim ConsultaSQL2 As String = ""
        Dim ConsultaSQL3 As String = ""
        Dim ConsultaSQL4 As String = ""
        Dim ConsultaSQL5 As String = ""
        Dim ConsultaSQL6 As String = ""
        Dim ConsultaSQL7 As String = ""
        Dim ConsultaSQL8 As String = ""
        Dim ConsultaSQL9 As String = ""
        Dim ConsultaSQL10 As String = ""
        Dim ConsultaSQL11 As String = ""
        Dim ConsultaSQL12 As String = ""
        Dim ConsultaSQL13 As String = ""
        Dim ConsultaSQL14 As String = ""
        Dim ConsultaSQL15 As String = ""
        Dim ConsultaSQL16 As String = ""
        Dim ConsultaSQL17 As String = ""
        Dim ConsultaSQL18 As String = ""
        Dim ConsultaSQL19 As String = ""
        Dim ConsultaSQL20 As String = ""
        Dim ConsultaSQL21 As String = ""
        Dim ConsultaSQL22 As String = ""
        Dim ConsultaSQL23 As String = ""
        Dim ConsultaSQL24 As String = ""
        ' Normalized rate text that is pasted into every statement below, or Nothing when TasaAct
        ' cannot be parsed.
        Dim tasa As String = TasaLiteral(TasaAct)

        ' The rate is only validated for the three values that build SQL; other values never use
        ' it.
        If tasa Is Nothing AndAlso valorf >= 0 AndAlso valorf <= 2 Then
            MessageBox.Show("Tasa de cambio no válida", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If

        If valorf = 0 Then

            ' Example for a header amount: Monto 1000 with Factor 20 and tasa 35.5 gives
            ' round((1000/20)*35.5,2) = 1775.00. Rows with Factor 1 or less, or with a zero
            ' amount, are left as they are.
            ConsultaSQL = "UPDATE SAFACT SET Monto = round(((Monto/Factor) * " & tasa & "),2) " &
                           "WHERE TipoFac IN ('E','F','G') AND Monto > 0 AND Factor > 1 ;"

            ConsultaSQL2 = "UPDATE SAFACT SET MtoTax = round(((MtoTax/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND MtoTax > 0 AND Factor > 1 ;"

            ConsultaSQL3 = "UPDATE SAFACT SET Fletes = round(((Fletes/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND Fletes > 0 AND Factor > 1 ;"

            ConsultaSQL4 = "UPDATE SAFACT SET TGravable = round(((TGravable/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND TGravable > 0 AND Factor > 1 ;"

            ConsultaSQL5 = "UPDATE SAFACT SET TExento = round(((TExento/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND TExento > 0 AND Factor > 1 ;"

            ConsultaSQL6 = "UPDATE SAFACT SET CostoPrd = round(((CostoPrd/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND CostoPrd > 0 AND Factor > 1 ;"

            ConsultaSQL7 = "UPDATE SAFACT SET CostoSrv = round(((CostoSrv/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND CostoSrv > 0 AND Factor > 1  ;"

            ConsultaSQL8 = "UPDATE SAFACT SET DesctoP = round(((DesctoP/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND DesctoP > 0 AND Factor > 1  ;"

            ConsultaSQL9 = "UPDATE SAFACT SET MtoTotal = round(((MtoTotal/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND MtoTotal > 0 AND Factor > 1 ;"

            ConsultaSQL10 = "UPDATE SAFACT SET Contado = round(((Contado/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND Contado > 0 AND Factor > 1 ;"

            ConsultaSQL11 = "UPDATE SAFACT SET Credito = round(((Credito/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND Credito > 0 AND Factor > 1 ;"

            ConsultaSQL12 = "UPDATE SAFACT SET Cambio = round(((Cambio/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND Cambio > 0 AND Factor > 1 ;"

            ConsultaSQL13 = "UPDATE SAFACT SET Descto1 = round(((Descto1/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND Descto1 > 0 AND Factor > 1 ;"

            ConsultaSQL14 = "UPDATE SAFACT SET Descto2 = round(((Descto2/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND Descto2 > 0 AND Factor > 1  ;"

            ConsultaSQL15 = "UPDATE SAFACT SET TotalPrd = round(((TotalPrd/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND TotalPrd > 0 AND Factor > 1 ;"

            ConsultaSQL16 = "UPDATE SAFACT SET TotalSrv = round(((TotalSrv/Factor) * " & tasa & "),2) " &
                            "WHERE TipoFac IN ('E','F','G') AND TotalSrv > 0 AND Factor > 1 ;"

            ' Item rows have no Factor of their own, so each item update joins back to its SAFACT
            ' header by TipoFac and NumeroD and divides by the header's Factor.
            ConsultaSQL17 = "UPDATE SAITEMFAC SET SAITEMFAC.TotalItem = round(((SAITEMFAC.TotalItem/T2.Factor) * " & tasa & " ),2) " &
                            "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 " &
                            "WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.TotalItem > 0 AND T2.Factor > 1 ;"

            ConsultaSQL18 = "UPDATE SAITEMFAC SET SAITEMFAC.Costo = round(((SAITEMFAC.Costo/T2.Factor) * " & tasa & " ),2) " &
                            "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 " &
                            "WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.Costo > 0 AND T2.Factor > 1 ;"

            ConsultaSQL19 = "UPDATE SAITEMFAC SET SAITEMFAC.Precio = round(((SAITEMFAC.Precio/T2.Factor) * " & tasa & " ),2) " &
                            "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 " &
                            "WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.Precio > 0 AND T2.Factor > 1 ;"

            ConsultaSQL20 = "UPDATE SAITEMFAC SET SAITEMFAC.Descto = round(((SAITEMFAC.Descto/T2.Factor) * " & tasa & " ),2) " &
                            "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 " &
                            "WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.Descto > 0 AND T2.Factor > 1 ;"

            ConsultaSQL21 = "UPDATE SAITEMFAC SET SAITEMFAC.MtoTax = round(((SAITEMFAC.MtoTax/T2.Factor) * " & tasa & " ),2) " &
                            "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 " &
                            "WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.MtoTax > 0 AND T2.Factor > 1 ;"

            ConsultaSQL22 = "UPDATE SAITEMFAC SET SAITEMFAC.PriceO = round(((SAITEMFAC.PriceO/T2.Factor) * " & tasa & " ),2) " &
                            "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 " &
                            "WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.PriceO > 0 AND T2.Factor > 1 ;"

            ConsultaSQL23 = "UPDATE SAITEMFAC SET SAITEMFAC.MtoTaxO = round(((SAITEMFAC.MtoTaxO/T2.Factor) * " & tasa & " ),2) " &
                            "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT WHERE TipoFac IN ('E','F','G') ) T2 " &
                            "WHERE SAITEMFAC.TipoFac = T2.TipoFac AND SAITEMFAC.NumeroD = T2.NumeroD AND SAITEMFAC.MtoTaxO > 0 AND T2.Factor > 1 ;"

            ' This must stay last in the batch: every earlier statement divides by the old Factor,
            ' so rewriting Factor sooner would make later statements divide by the new rate. Its
            ' filter is Factor > 0, so headers with Factor 1 also receive the new rate even though
            ' their amounts were not rescaled.
            ConsultaSQL24 = "UPDATE SAFACT SET Factor= round('" & tasa & "',2) WHERE TipoFac IN ('E','F','G') AND Factor > 0 ;"

            Dim sp As New SP_Ds_UpdateSaprodSaserv
            ' The statements run in the order they are concatenated here, as one text sent by a
            ' single Sp_Query call.
            sp.Sp_SQLQry = ConsultaSQL & ConsultaSQL2 & ConsultaSQL3 & ConsultaSQL4 & ConsultaSQL5 & ConsultaSQL6 & ConsultaSQL7 & ConsultaSQL8 & ConsultaSQL9 & ConsultaSQL10 & ConsultaSQL11 & ConsultaSQL12 & ConsultaSQL13 & ConsultaSQL14 & ConsultaSQL15 & ConsultaSQL16 & ConsultaSQL17 & ConsultaSQL18 & ConsultaSQL19 & ConsultaSQL20 & ConsultaSQL21 & ConsultaSQL22 & ConsultaSQL23 & ConsultaSQL24

            ' The success branch is empty; control falls through to the later checks and then to
            ' Me.Close.
            If sp.Sp_Query = True Then

            Else
                MessageBox.Show(sp.errormensaje, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        End If

        If valorf = 1 Then

            ' Receivable rows of type 10 that still carry Factor 1 first take the Factor of the
            ' SAFACT row with the same NumeroD, so the next statements can rescale them; the match
            ' uses NumeroD only.
            ConsultaSQL = "UPDATE SAACXC SET SAACXC.Factor = round(T2.Factor,2) " &
                          "FROM (SELECT Factor,TipoFac,NumeroD FROM SAFACT ) T2 WHERE SAACXC.TipoCxC = 10 And SAACXC.NumeroD = T2.NumeroD And SAACXC.Factor = 1 " &
                          "AND T2.Factor > 1 ;"

            ' Example: Saldo 1000 with Factor 20 and tasa 35.5 becomes 1775.00.
            ConsultaSQL2 = "UPDATE SAACXC SET Saldo = round(((Saldo/Factor) * " & tasa & "),2) " &
                           "WHERE TipoCxc = '10' AND Saldo > 0 AND Factor > 1 ;"

            ' Uses the same filter as the Saldo update, so the rows that were rescaled are the
            ' ones whose Factor is replaced.
            ConsultaSQL3 = "UPDATE SAACXC SET Factor = round('" & tasa & "',2) " &
                           "WHERE TipoCxc = '10' AND Saldo > 0 AND Factor > 1 ;"

            ' Runs after Saldo and Factor are both updated, so it divides the new values: 1775 /
            ' 35.5 = 50, the same foreign-currency balance as the old 1000 / 20. Rows that already
            ' have a nonzero SaldoMEx are kept.
            ConsultaSQL4 = "UPDATE SAACXC SET SaldoMEx = round((Saldo/Factor),2) WHERE TipoCxc = '10' AND Saldo > 0 AND Factor > 1 AND " &
                            "SaldoMEx = 0 ;"

            Dim sp As New SP_Ds_UpdateSaprodSaserv
            sp.Sp_SQLQry = ConsultaSQL & ConsultaSQL2 & ConsultaSQL3 & ConsultaSQL4

            If sp.Sp_Query = True Then

            Else
                MessageBox.Show(sp.errormensaje, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

        End If

        ' Same four-step sequence as the receivables batch, applied to SAACXP and joined to SAPROV
        ' so that providers with TipoPrv 1 are excluded from every step.
        If valorF = 2 Then

            ''''''para tipoprv (1) 'es qiuncallero no dolarizamos ... dic 2022
            ConsultaSQL = "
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

            ' Rescales the payable balance with the Factor that the previous statement may have
            ' just copied from SACOMP.
            ConsultaSQL2 = "
                UPDATE SAACXP
                SET SAACXP.Saldo = ROUND(((SAACXP.Saldo / SAACXP.Factor) * " & tasa & "), 2)
                FROM SAACXP
                INNER JOIN SAPROV ON SAPROV.CodProv = SAACXP.CodProv
                WHERE SAACXP.TipoCxp = 10
                  AND SAACXP.Saldo > 0 
                  AND SAACXP.Factor > 1
                  AND SAPROV.TipoPrv <> 1;
            "


            ' Factor is replaced only after Saldo, because the Saldo statement divides by the old
            ' Factor.
            ConsultaSQL3 = "
                UPDATE SAACXP
                SET SAACXP.Factor = ROUND(" & tasa & ", 2)
                FROM SAACXP
                INNER JOIN SAPROV ON SAPROV.CodProv = SAACXP.CodProv
                WHERE SAACXP.TipoCxp = 10
                  AND SAACXP.Saldo > 0 
                  AND SAACXP.Factor > 1
                  AND SAPROV.TipoPrv <> 1;
            "

            ' Computed from the already rescaled Saldo and the new Factor, and only where SaldoMEx
            ' is still zero.
            ConsultaSQL4 = "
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

            Dim sp As New SP_Ds_UpdateSaprodSaserv
                sp.Sp_SQLQry = ConsultaSQL & ConsultaSQL2 & ConsultaSQL3 & ConsultaSQL4

                If sp.Sp_Query() Then
                Else
                    MessageBox.Show(sp.errormensaje, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Exit Sub
                End If
        End If

        ' Reached only when no failure branch exited early, so a failed query leaves the form open
        ' behind its warning.
        Me.Close()

    End Sub

    ''' <summary>
    ''' Turns a rate string into invariant decimal text for SQL, so the literal uses a dot separator
    ''' whatever the machine culture is. For example, "35,50" becomes "35.50"; input that cannot be
    ''' parsed returns Nothing.
    ''' </summary>
    Private Shared Function TasaLiteral(valor As String) As String
        Dim numero As Decimal
        ' Commas are turned into dots before parsing, so "1.234,56" becomes "1.234.56" and fails,
        ' returning Nothing instead of a wrong rate.
        If Decimal.TryParse(Replace(valor, ",", "."), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, numero) Then
            ' Decimal keeps the scale it was parsed with, so "35.50" stays "35.50" rather than
            ' "35.5".
            Return numero.ToString(Globalization.CultureInfo.InvariantCulture)
        End If
        Return Nothing
    End Function
End Class
