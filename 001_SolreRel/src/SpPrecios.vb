Imports System.Data.SqlClient
Imports System.Text

Namespace Global.SpPrecios.Sp

    ''' <summary>
    ''' Runs the SQL batch that a price or rate pass puts in Sp_SQLQry on the branch database
    ''' (CadenaConexSucursal) through the migration's procedure SP_SolreRel_Qry, in one transaction:
    ''' either every statement stays or none does.
    ''' </summary>
    Public Class SP_Ds_UpdateSaprodSaserv
        Public Sp_SQLQry As String = ""
        Public errormensaje As String = ""

        ''' <summary>True when the whole batch ran; False rolls it back and leaves the error in errormensaje.</summary>
        Public Function Sp_Query() As Boolean
            errormensaje = ""
            Try
                Using cn As New SqlConnection(SolreRel.ModulePrincipal.CadenaConexSucursal)
                    cn.Open()
                    Using tr As SqlTransaction = cn.BeginTransaction()
                        Dim cmd As New SqlCommand("SP_SolreRel_Qry", cn, tr) With {.CommandType = CommandType.StoredProcedure}
                        cmd.Parameters.AddWithValue("@SQLQry", Sp_SQLQry)
                        ' The procedure answers a row (number, message) only when the batch failed.
                        Using rd As SqlDataReader = cmd.ExecuteReader()
                            If rd.Read() Then errormensaje = rd(1).ToString()
                        End Using
                        If errormensaje = "" Then tr.Commit() Else tr.Rollback()
                    End Using
                End Using
            Catch ex As Exception
                errormensaje = ex.Message
            End Try
            Return errormensaje = ""
        End Function
    End Class

End Namespace

Namespace Global.SpPrecios

    ''' <summary>
    ''' Gathers the statements of a price pass and sends them to one database together on Flush.
    ''' </summary>
    Public Class BatchUpdater
        Private ReadOnly cadenaConex As String
        Private ReadOnly pendientes As New StringBuilder()

        Public Sub New(conexion As String)
            cadenaConex = conexion
        End Sub

        Public Sub AgregarQuery(sql As String)
            pendientes.AppendLine(sql)
        End Sub

        ''' <summary>Sends what was gathered as one batch and empties the list.</summary>
        Public Sub Flush()
            If pendientes.Length = 0 Then Return
            Using cn As New SqlConnection(cadenaConex)
                cn.Open()
                Using cmd As New SqlCommand(pendientes.ToString(), cn)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            pendientes.Clear()
        End Sub
    End Class

End Namespace
