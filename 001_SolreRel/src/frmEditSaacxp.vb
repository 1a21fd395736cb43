' Keeps a document detail panel in step with two grids. Entering a cell in dgProveedor, or typing
' or pressing Enter in txtNroDocumento, passes the provider code from column 0 of the current
' provider row to cargarDocumentos. Entering a cell in DataGridView1 passes that row's index to
' llenarDoc, which locks the panel and copies the row into its fields. btnEditar_Click unlocks the
' panel when a document type is loaded. The panel therefore stays in view mode until Editar is
' clicked, and moving to any document row puts it back in view mode.
Partial Public Class frmEditSaacxp
    Inherits System.Windows.Forms.Form

#Region "Codigo Documento"
    ''' <summary>
    ''' The controls are locked before the selection check, so the panel returns to view mode even
    ''' when no row is selected; the fields then keep the values they already had.
    ''' </summary>
    Private Sub llenarDoc(index As String)
        txtTipoDoc.Enabled = False
        txtNroDoc.Enabled = False
        txtDescripcion.Enabled = False
        txtNroControl.Enabled = False
        txtOrdenCompra.Enabled = False
        txtCodOper.Enabled = False
        btnCodOper.Enabled = False
        txtCodUsua.Enabled = False
        btnCodUsua.Enabled = False
        dtpFechaPosteo.Enabled = False
        dtpFechaDoc.Enabled = False

        btnEditar.Visible = True
        btnBorra.Visible = True
        btnCambiarProv.Visible = True
        btnImprimir.Visible = True
        btnGuardar.Visible = False
        btnGuardar.Enabled = False
        chkEsLibroI.Enabled = False

        ' Fields are filled only while at least one row is selected; every cell is read from the
        ' row at index.
        If DataGridView1.SelectedRows.Count > 0 Then
            ' Columns are not read in display order. The document date comes from column 5 and the
            ' posting date from column 4. The control number comes from column 3 and the order
            ' number from column 14.
            Dim newTD As String = DataGridView1.Rows(index).Cells(0).Value
            Dim newND As String = DataGridView1.Rows(index).Cells(1).Value
            Dim newDes As String = DataGridView1.Rows(index).Cells(2).Value.ToString()
            Dim newFD As String = DataGridView1.Rows(index).Cells(5).Value
            Dim newFP As String = DataGridView1.Rows(index).Cells(4).Value
            Dim newNC As String = DataGridView1.Rows(index).Cells(3).Value.ToString()
            Dim newOC As String = DataGridView1.Rows(index).Cells(14).Value.ToString()
            Dim newCO As String = DataGridView1.Rows(index).Cells(10).Value.ToString()
            Dim newOper As String = DataGridView1.Rows(index).Cells(11).Value.ToString()
            Dim newCU As String = DataGridView1.Rows(index).Cells(12).Value.ToString()
            Dim newUsu As String = DataGridView1.Rows(index).Cells(13).Value.ToString()
            ' FormatNumber rounds to two decimals and groups digits by regional settings; for
            ' example, 1234.5 becomes "1,234.50" in a culture that uses a comma for groups and a
            ' period for decimals.
            Dim newFact As String = FormatNumber(DataGridView1.Rows(index).Cells(15).Value, 2)
            Dim newSaldo As String = FormatNumber(DataGridView1.Rows(index).Cells(16).Value, 2)
            Dim newSaldoRef As String = FormatNumber(DataGridView1.Rows(index).Cells(17).Value, 2)
            Dim newUnico As String = DataGridView1.Rows(index).Cells(18).Value

            Dim newcodP As String = DataGridView1.Rows(index).Cells(19).Value.ToString
            Dim newNumem As String = DataGridView1.Rows(index).Cells(20).Value.ToString
            Dim newFormato As String = DataGridView1.Rows(index).Cells(21).Value.ToString
            Dim newLi As String = DataGridView1.Rows(index).Cells(22).Value

            txtDescripcionO.Text = newDes
            txtNroDocO.Text = newND
            txtNroControlO.Text = newNC
            txtOrdenCompraO.Text = newOC
            txtCodOperO.Text = newCO
            txtCodUsuaO.Text = newCU
            ' CDate parses this text with the current culture (Mono's DateTimePicker.Text would
            ' parse it with the picker's dd/MM/yyyy format); text that is not a date throws.
            dtpFechaDoc.Value = CDate(newFD)
            dtpFechaPosteo.Value = CDate(newFP)
            txtTipoDoc.Text = newTD
            txtNroDoc.Text = newND
            txtDescripcion.Text = newDes
            txtNroControl.Text = newNC
            txtOrdenCompra.Text = newOC
            txtCodOper.Text = newCO
            txtOperacion.Text = newOper
            txtCodUsua.Text = newCU
            txtUsuario.Text = newUsu

            lblFactor.Text = newFact
            lblSaldo.Text = newSaldo
            lblSaldoRef.Text = newSaldoRef
            ' txtNroDocAct gets the document number as well, which makes it a third copy of the
            ' same value.
            txtNroDocAct.Text = newND

            txtNroUnico.Text = newUnico
            txtCodProv.Text = newcodP
            txtNumeroN.Text = newNumem
            txtFormato.Text = newFormato
            ' newLi holds the cell value as text, and assigning it to Checked converts it back to
            ' Boolean; "True" or "False" convert, while other text throws.
            chkEsLibroI.Checked = newLi

        End If

    End Sub

    ''' <summary>
    ''' CellEnter fires for each cell entered, so moving across columns within one provider row
    ''' calls cargarDocumentos again with the same code.
    ''' </summary>
    Private Sub dgProveedor_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles dgProveedor.CellEnter
        If (Not dgProveedor.CurrentRow Is Nothing) Then
            Dim indexp As Integer = dgProveedor.CurrentRow.Index
            Dim newcodprov As String = dgProveedor.Rows(indexp).Cells(0).Value
            ' An empty code skips the call; in Visual Basic a Nothing string also compares equal
            ' to "", so it skips as well.
            If newcodprov <> "" Then
                cargarDocumentos(newcodprov)
            End If
        End If
    End Sub

    Private Sub DataGridView1_CellEnter(sender As Object, e As DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        If (Not DataGridView1.CurrentRow Is Nothing) Then
            Dim index As Integer = DataGridView1.CurrentRow.Index
            llenarDoc(index)
        End If
    End Sub

    ''' <summary>
    ''' This runs on every keystroke. It passes the selected provider's code, not the typed text.
    ''' </summary>
    Private Sub txtNroDocumento_TextChanged(sender As Object, e As EventArgs) Handles txtNroDocumento.TextChanged
        If (Not dgProveedor.CurrentRow Is Nothing) Then
            Dim indexp As Integer = dgProveedor.CurrentRow.Index
            Dim newcodprov As String = dgProveedor.Rows(indexp).Cells(0).Value
            If newcodprov <> "" Then
                cargarDocumentos(newcodprov)
            End If
        End If
    End Sub

    Private Sub txtNroDocumento_KeyDown(sender As Object, e As KeyEventArgs) Handles txtNroDocumento.KeyDown
        If e.KeyCode = Keys.Enter Then
            If (Not dgProveedor.CurrentRow Is Nothing) Then
                Dim indexp As Integer = dgProveedor.CurrentRow.Index
                Dim newcodprov As String = dgProveedor.Rows(indexp).Cells(0).Value
                If newcodprov <> "" Then
                    cargarDocumentos(newcodprov)
                End If

            End If
            ' The key is marked handled for every Enter press, even when no provider row exists
            ' and nothing is loaded.
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' An empty txtTipoDoc means no document is loaded, so the else branch applies the same locked
    ''' state that llenarDoc sets. In edit mode, txtTipoDoc, txtCodOper and txtCodUsua stay disabled
    ''' while the operator and user buttons are enabled.
    ''' </summary>
    Private Sub btnEditar_Click(sender As Object, e As EventArgs) Handles btnEditar.Click
        If txtTipoDoc.Text <> "" Then
            txtNroDoc.Enabled = True
            txtDescripcion.Enabled = True
            txtNroControl.Enabled = True
            txtOrdenCompra.Enabled = True
            btnCodOper.Enabled = True
            btnCodUsua.Enabled = True
            btnEditar.Visible = False
            btnBorra.Visible = False
            btnCambiarProv.Visible = False
            btnImprimir.Visible = False
            btnGuardar.Visible = True
            btnGuardar.Enabled = True
            dtpFechaPosteo.Enabled = True
            dtpFechaDoc.Enabled = True
            chkEsLibroI.Enabled = True

        Else
            txtNroDoc.Enabled = False
            txtDescripcion.Enabled = False
            txtNroControl.Enabled = False
            txtOrdenCompra.Enabled = False
            btnCodOper.Enabled = False
            btnCodUsua.Enabled = False
            btnEditar.Visible = True
            btnBorra.Visible = True
            btnCambiarProv.Visible = True
            btnImprimir.Visible = True
            btnGuardar.Visible = False
            btnGuardar.Enabled = False
            dtpFechaPosteo.Enabled = False
            dtpFechaDoc.Enabled = False
            chkEsLibroI.Enabled = False
        End If
    End Sub

#End Region

End Class
