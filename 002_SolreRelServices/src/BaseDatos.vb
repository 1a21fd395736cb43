' Static helpers that run SQL Server text commands against a connection string supplied by the
' caller. ModulePrincipal, funciones and SyncherInc send their queries through them. HacerQuery
' and NonQuery catch every exception internally.
Imports System.Data.SqlClient

Public Class BaseDatos

    ''' <summary>
    ''' Points the shared Cnn from ModulePrincipal at the tested server and returns True only if it
    ''' both opens and closes.
    ''' </summary>
    Public Shared Function ProbarConexion(ByVal CadenaConex As String) As Boolean
        Cnn.ConnectionString = CadenaConex
        Try
            Cnn.Open()
            Cnn.Close()
            Return True
        Catch ex As Exception
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Returns the table as filled up to any error, so an empty result may mean either no rows or a
    ''' failed query.
    ''' </summary>
    Public Shared Function HacerQuery(ByVal sql As String, ByVal CadenaConex As String) As DataTable

        Dim dt As New DataTable
        Try
            Dim cn As New SqlConnection(CadenaConex)
            Dim da As New SqlDataAdapter(sql, cn)
            da.SelectCommand.CommandType = CommandType.Text
            da.Fill(dt)
            cn.Close()
        Catch ex As Exception
            Return dt
        End Try
        Return dt
    End Function

    Public Shared Function NonQuery(ByVal sql As String, ByVal CadenaConex As String) As Boolean
        Dim resultado As Boolean = False
        Try
            Using cn As New SqlConnection(CadenaConex)
                Dim oCmdGen As New SqlCommand(sql, cn)
                oCmdGen.CommandText = sql
                cn.Open()
                oCmdGen.ExecuteNonQuery()
                cn.Close()
            End Using
        Catch ex As Exception
            resultado = True
        End Try

        Return resultado
    End Function

End Class
