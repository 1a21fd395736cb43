Imports System.Data.SqlClient

''' <summary>
''' HacerQuery and NonQuery with the values passed as SqlParameter (for the SQL that SolreRel's
''' newer forms add). Errors reach the caller.
''' </summary>
Module ModuloParametros

    Public Function HacerQueryParam(ByVal sql As String, ByVal CadenaConex As String, ByVal ParamArray parametros() As SqlParameter) As DataTable
        Dim dt As New DataTable
        Using cn As New SqlConnection(CadenaConex)
            Using da As New SqlDataAdapter(sql, cn)
                da.SelectCommand.Parameters.AddRange(parametros)
                da.Fill(dt)
            End Using
        End Using
        Return dt
    End Function

    ''' <summary>Returns the number of rows the statement touched.</summary>
    Public Function NonQueryParam(ByVal sql As String, ByVal cn As SqlConnection, ByVal tr As SqlTransaction, ByVal ParamArray parametros() As SqlParameter) As Integer
        Using cmd As New SqlCommand(sql, cn, tr)
            cmd.Parameters.AddRange(parametros)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>
    ''' Recalcular CxC / CxP (frmRecalculaCxC, frmRecalculaCxP): after the checks and the user's yes,
    ''' frmEspera's pass (1 receivables, 2 payables; its label shows aviso in colorAviso) takes the chosen
    ''' branch's balances to tasa, and a DsAuditoria row records it under PROCESOS / siglas / RECALCULAR
    ''' siglas. cuentas ("Cobrar", "Pagar") names the accounts in the messages.
    ''' </summary>
    Public Sub RecalcularCuentas(ByVal cmbEmpresa As ComboBox, ByVal tasa As String, ByVal pase As Integer, ByVal cuentas As String, ByVal siglas As String, ByVal aviso As String, ByVal colorAviso As Color)
        If Not cmbEmpresa.SelectedValue > 0 Then
            MessageBox.Show("Debe seleccionar una empresa. Verifique.", "SolreRel", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        If Not IsNumeric(tasa) OrElse CDbl(tasa) <= 0 Then
            MessageBox.Show("El valor de la Tasa debe ser Mayor a Cero (0). Verifique", "Sistemas", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        If MessageBox.Show("Esta seguro de recalcular las Cuentas por " & cuentas & " a la tasa " & tasa & "?", "Sistema", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub

        ConfiguracionEmpresasBD(cmbEmpresa.SelectedValue)
        ' frmEspera closes itself only when its pass ran; it shows the error otherwise.
        TasaAct = CDbl(tasa)
        Dim esy As New frmEspera
        esy.valorf = pase
        esy.lblAct.Text = aviso
        esy.lblAct.ForeColor = colorAviso
        esy.ShowDialog()

        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,'0','0',GETDATE(),@Modulo,@Empresa)", cn, Nothing,
                          New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@Modulo", "PROCESOS / " & siglas.ToUpper() & " / RECALCULAR " & siglas.ToUpper()),
                          New SqlParameter("@Caso", "Recalcular " & siglas & " Empresa: " & cmbEmpresa.Text & " Tasa: " & tasa), New SqlParameter("@Empresa", cmbEmpresa.Text))
        End Using
        MessageBox.Show("Cuentas por " & cuentas & " recalculadas a la tasa " & tasa & ".", "Sistema", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Cambiar Códigos: in one transaction on the branch, every "TABLA.Columna" of tablas that holds
    ''' actual gets nuevo, and a DsAuditoria row records it under TOOLS / CAMBIAR CODIGOS / modulo.
    ''' </summary>
    Public Sub CambiarCodigo(ByVal tablas As String(), ByVal actual As String, ByVal nuevo As String, ByVal modulo As String, ByVal entidad As String, ByVal empresa As String)
        Using cn As New SqlConnection(CadenaConexSucursal)
            cn.Open()
            Using tr As SqlTransaction = cn.BeginTransaction()
                For Each t In tablas
                    Dim c = t.Split("."c)
                    NonQueryParam("UPDATE " & c(0) & " SET " & c(1) & "=@Nuevo WHERE " & c(1) & "=@Actual", cn, tr, New SqlParameter("@Nuevo", nuevo), New SqlParameter("@Actual", actual))
                Next
                NonQueryParam("INSERT INTO DsAuditoria (Usuario,Estacion,FechaCaso,Caso,NroDocument,NroDocAfect,FechaDoc,Modulo,Empresa) VALUES (@Usuario,@Estacion,GETDATE(),@Caso,@Nuevo,@Actual,GETDATE(),@Modulo,@Empresa)", cn, tr,
                              New SqlParameter("@Usuario", CodUsuaLogin), New SqlParameter("@Estacion", strHost), New SqlParameter("@Nuevo", nuevo), New SqlParameter("@Actual", actual),
                              New SqlParameter("@Caso", "Cambio de código del " & entidad & " " & actual & " a " & nuevo & " Empresa: " & empresa),
                              New SqlParameter("@Modulo", "TOOLS / CAMBIAR CODIGOS / " & modulo), New SqlParameter("@Empresa", empresa))
                tr.Commit()
            End Using
        End Using
    End Sub

End Module
