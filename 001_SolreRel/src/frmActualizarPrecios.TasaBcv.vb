' Fetches and applies the exchange rate used by the price update form. The factor box accepts only
' digits and a point, and its point becomes a comma when the box loses focus. A clear button
' resets the filters and price-field flags. The BCV button downloads the rates as JSON and fills
' txtFactor and txtFactorSympli from the rate for CodigoMoneda, according to SiglasIsoBase. It
' also saves the USD and EUR rates in TasaUSD and TasaEUR and writes them as today's row in
' SolreRelTasas. Editing txtFactor by hand also overwrites TasaUSD, so whichever happened last
' decides its value.
Imports System.Data

Imports ClosedXML.Excel
Imports System.IO
Imports Newtonsoft
Imports Newtonsoft.Json.Linq

Imports System.Net

Partial Public Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    ' Seleccionar el texto al darle el focus.
    Private Sub txtFactor_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFactor.GotFocus
        txtFactor.SelectAll()
    End Sub

    ' Validar cambio de punto por coma.
    Private Sub txtFactor_Leave(sender As Object, e As EventArgs) Handles txtFactor.Leave
        ' A blank box becomes 0 in both factor boxes, so later numeric conversions always see a
        ' number; TasaUSD keeps its previous value in this case.
        If txtFactor.Text.Trim = "" Then
            txtFactor.Text = 0
            txtFactorSympli.Text = 0
        Else
            ' The point allowed by KeyPress becomes a comma, e.g. "36.5" becomes "36,5".
            ' txtFactorSympli and TasaUSD then copy the already converted text.
            txtFactor.Text = Replace(Me.txtFactor.Text, ".", ",")
            txtFactorSympli.Text = Replace(Me.txtFactor.Text, ".", ",")
            TasaUSD = Replace(Me.txtFactor.Text, ".", ",")
        End If
    End Sub

    ' Validar solo Números.
    Private Sub txtFactor_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles txtFactor.KeyPress

        ' Only digits, the point and backspace (ChrW(Keys.Back)) are accepted; every other key is
        ' swallowed.
        If InStr("0123456789." & ChrW(Keys.Back), e.KeyChar) <> 0 Then
            e.Handled = False 'No se gestionará la pulsación
        Else
            e.Handled = True
        End If
        If e.KeyChar = ChrW(Keys.Enter) Or e.KeyChar = ChrW(Keys.Tab) Then

        End If

    End Sub

    ''' <summary>
    ''' Returns the form to its starting state: every selection goes to 0, the type, instance, brand
    ''' and stock filters and the consult button are disabled, the grid and counters are cleared,
    ''' and all var_chk price-column flags are switched off.
    ''' </summary>
    Private Sub cmdLimpiar_Click(sender As Object, e As EventArgs)
        cmbEmpresa.SelectedValue = 0
        cmbTipo.SelectedValue = 0
        cmbTipo.Enabled = False
        cmbInstancia.SelectedValue = 0
        cmbInstancia.Enabled = False
        cmbMarca.SelectedValue = 0
        cmbMarca.Enabled = False
        chkExistencia.Checked = False
        chkExistencia.Enabled = False
        chkBD.Checked = False
        cmbRedondeo.SelectedValue = 0
        btnConsultar.Enabled = False
        DataGridView1.Rows.Clear()
        grpActualizar.Enabled = False
        txtFactor.Text = 0
        txtFactorSympli.Text = 0
        lblIva.Text = 0
        lblTotalRegistros.Text = 0
        ProgressBar1.Maximum = 0

        lblTipoBd.Visible = True
        btnDiferencia.Enabled = False

        var_chkCostos = False
        var_chkCostoPro = False
        var_chkCostoAnt = False
        var_chkPrecio1 = False
        var_chkPrecio2 = False
        var_chkPrecio3 = False
        var_chkPrecioU1 = False
        var_chkPrecioU2 = False
        var_chkPrecioU3 = False
        CheckBox1.Checked = False
    End Sub

    ' Extrae la tasa de cambio desde el BCV.
    Private Sub cmdBcv_Click(sender As Object, e As EventArgs) Handles cmdBcv.Click
            ' The wait cursor stays until the final line, which runs on both the success and the
            ' error path.
            System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
        Dim Decimales As Integer = Convert.ToInt32(numericDecimal.Value)
        Dim urlAddress As String = My.Settings.UrlTasaBcv
        Dim CodigoRespuesta As String = ""
        Dim MensajeRespuesta As String = ""
        Dim DatosBcv As String = ""
        Dim SiglasIso As String
        Try

            Dim request As WebRequest = WebRequest.Create(urlAddress)
            request.Proxy = WebRequest.GetSystemWebProxy()
            Dim responseFromServer As String = ""
            Dim contador As Integer = 0

            Using response As WebResponse = request.GetResponse()
                Using dataStream As Stream = response.GetResponseStream()
                    Using reader As StreamReader = New StreamReader(dataStream)
                        ' Only the first line of the response is read, so the service must send
                        ' its JSON on a single line; text after a line break is lost and would
                        ' make the parse fail.
                        responseFromServer = reader.ReadLine
                    End Using
                End Using
            End Using


            ' The top-level property values are stored by position: 0 is the status code, 1 the
            ' message, and 2 the currency list or the error text. More than 111 properties would
            ' overflow the array and end in the catch.
            Dim values(110) As Object
            Dim obj As Newtonsoft.Json.Linq.JObject
            obj = JObject.Parse(responseFromServer)

            Dim valuesJson As List(Of JToken) = obj.Children().ToList()
            Dim i As Integer = 0

            For Each jTokenProperty As JProperty In valuesJson
                values(i) = jTokenProperty.Value
                i = i + 1
            Next

            SiglasIso = CStr(values(0))

            ' COD_000 marks a successful answer; any other status shows values(2) as a warning and
            ' leaves the rates and the database untouched.
            If SiglasIso = "COD_000" Then
                Dim tipomoneda As String = ""
                Dim tipomonedaDolar As String = ""
                Dim tasaIndexada As Double = 0
                ' Each list element is an object with "codigo" and "compra". The inner loops keep
                ' the value of the last property inside compra, so compra is expected to hold a
                ' single rate.
                For Each Item As Object In values(2)
                    Dim aaaaa As JToken = JObject.Parse(Item.ToString)
                    tipomoneda = CStr(aaaaa.SelectToken("codigo"))
                    If tipomoneda = CodigoMoneda Then
                        Dim veerr As Object = aaaaa.SelectToken("compra")
                        For Each jTokenProperty2 As JProperty In veerr
                            tasaIndexada = jTokenProperty2.Value
                        Next
                        ' With a USD or EUR base, txtFactor gets the rate and txtFactorSympli gets
                        ' 1; with a VES base, both get the rate. Any other base leaves both boxes
                        ' unchanged.
                        If SiglasIsoBase = "USD" Or SiglasIsoBase = "EUR" Then
                            txtFactor.Text = FormatNumber(tasaIndexada, Decimales)
                            txtFactorSympli.Text = FormatNumber(1, Decimales)
                        End If
                        If SiglasIsoBase = "VES" Then
                            txtFactor.Text = FormatNumber(tasaIndexada, Decimales)
                            txtFactorSympli.Text = FormatNumber(tasaIndexada, Decimales)
                        End If

                    End If
                    ' USD and EUR are captured whatever CodigoMoneda is, so both rates are always
                    ' saved. A code missing from the list leaves its field with the earlier value.
                    If tipomoneda = "USD" Then

                        Dim veerr As Object = aaaaa.SelectToken("compra")
                        For Each jTokenProperty2 As JProperty In veerr
                            TasaUSD = jTokenProperty2.Value
                        Next
                    End If
                    If tipomoneda = "EUR" Then

                        Dim veerr As Object = aaaaa.SelectToken("compra")
                        For Each jTokenProperty2 As JProperty In veerr
                            TasaEUR = jTokenProperty2.Value
                        Next
                    End If

                Next

                Dim dtEmpresa As New DataTable
                Dim sqlEmpresa As String
                ' Today's row is found by date alone, ignoring the time. An existing row is
                ' updated and otherwise one is inserted, so this method keeps a single row per
                ' day.
                sqlEmpresa = "SELECT Usd,Eur,Fecha FROM SolreRelTasas WITH (NOLOCK) WHERE CAST(Fecha as Date) = CAST(GETDATE() As Date) "
                dtEmpresa = HacerQuery(sqlEmpresa, CadenaConexSucursal).Copy

                If dtEmpresa.Rows.Count > 0 Then
                    ' Rates are formatted with four decimals and no digit grouping, then the comma
                    ' is turned into a point for SQL; e.g. 36,5 gives "36,5000", which becomes
                    ' "36.5000".
                    NonQuery("UPDATE SolreRelTasas SET Usd='" & Replace(FormatNumber(TasaUSD, 4, , , TriState.False), ",", ".") & "', Eur='" & Replace(FormatNumber(TasaEUR, 4, , , TriState.False), ",", ".") & "', Fecha=GETDATE() WHERE CAST(Fecha as Date) = CAST(GETDATE() As Date) ", CadenaConexSucursal)
                Else
                    NonQuery("INSERT INTO SolreRelTasas (Usd,Eur,Fecha) VALUES ('" & Replace(FormatNumber(TasaUSD, 4, , , TriState.False), ",", ".") & "','" & Replace(FormatNumber(TasaEUR, 4, , , TriState.False), ",", ".") & "',GETDATE()) ", CadenaConexSucursal)
                End If

                If MessageBox.Show("Tasa actualizada con valores del BCV. Desea Imprimir el Formato de la SUNDDE establecido en el Artículo 46 numeral 5 de la LEY ORGÁNICA DE PRECIOS JUSTOS? ", "SolreRel", MessageBoxButtons.YesNo, MessageBoxIcon.Information) = Windows.Forms.DialogResult.Yes Then
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
                    ' The random number names the temporary decrypted copy of the report inside
                    ' Reportes.
                    Dim generadorAleatorio As New Random()
                    Dim numero As Integer = generadorAleatorio.Next(1, 1000000)
                    Dim directorioRTM As String = Environment.CurrentDirectory & "\Reportes\rtm\"
                    Dim directorioTemp As String = Environment.CurrentDirectory & "\Reportes\"
                    Dim archivoFinal As String = directorioTemp & numero & ".rtm"
                    Dim archivoRTM As String = directorioRTM & "formato_sundde_cry.rtm"


                    ' The encrypted copy is rebuilt from the fixed template path, when that path
                    ' exists, before every decryption.
                    If System.IO.File.Exists("C:\VBNET\SolreRel\Reportes\rtm\formato_sundde.rtm") Then
                        ' When the fixed template path exists, the encrypted copy is rebuilt from
                        ' it before every decryption.
                        Encryptor.EncryptFile("C:\VBNET\SolreRel\Reportes\rtm\formato_sundde.rtm", archivoRTM)
                    End If
                    ' The report is printed from the decrypted copy, which is deleted after it is
                    ' shown. A failed delete is ignored, so the rate update still stands.
                    Encryptor.DecryptFile(archivoRTM, archivoFinal)
                    Dim paramnameArrayDs2 As String = "'1'"
                    ImprimirRPT_Ds2(CadenaConexReportPpal, 3, archivoFinal, "Pantalla", 1, ":SUNDDE", paramnameArrayDs2, "=", "'Screen'")
                    System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
                    If System.IO.File.Exists(archivoFinal) Then
                        Try
                            System.IO.File.Delete(archivoFinal)
                        Catch ex As Exception


                        End Try
                    End If
                End If

            Else
                MessageBox.Show(values(2).ToString, "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
            ' Both the success and the error status reach these assignments.
            DatosBcv = values(0)
            MensajeRespuesta = values(1)

        Catch ex As Exception

            ' Any failure ends here with the same generic message: a network error, a parse error,
            ' an unexpected JSON layout or a database error. Depending on where it failed, the
            ' boxes or the database row may already have been changed.
            MessageBox.Show("Problemas de comunicación con el BCV para actualizar la tasa. Intente nuevamente.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default
    End Sub
End Class
