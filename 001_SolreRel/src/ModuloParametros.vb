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

End Module
