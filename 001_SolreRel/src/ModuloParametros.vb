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

    ''' <summary>The values of a report form's query: @FechaInicial and @FechaFinal, the days its pickers show, then otros.</summary>
    Public Function ParametrosFechas(ByVal inicial As DateTimePicker, Optional ByVal final As DateTimePicker = Nothing, Optional ByVal otros As SqlParameter() = Nothing) As SqlParameter()
        Dim p As New List(Of SqlParameter) From {New SqlParameter("@FechaInicial", inicial.Value.Date)}
        If final IsNot Nothing Then p.Add(New SqlParameter("@FechaFinal", final.Value.Date))
        If otros IsNot Nothing Then p.AddRange(otros)
        Return p.ToArray()
    End Function

    ''' <summary>SiglasIsoBase and SiglasIsoRef of the currency type (CodTipoBd) of branch seq, once ConfiguracionEmpresasBD has chosen it.</summary>
    Public Sub SiglasSucursal(ByVal seq As Integer)
        Dim dt As DataTable = HacerQueryParam("SELECT CodTipoBd FROM sucursales WHERE seq=@Seq", CadenaConex, New SqlParameter("@Seq", seq))
        If dt.Rows.Count > 0 Then
            SiglasIsoBase = BuscarTipoMonedaBd("SiglasIsoBase", dt.Rows(0)("CodTipoBd"))
            SiglasIsoRef = BuscarTipoMonedaBd("SiglasIsoRef", dt.Rows(0)("CodTipoBd"))
        End If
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
