' Single-value lookups against the database at CadenaConex. Each falls back to a default when its
' query returns no rows.
Imports System.Data.SqlClient

Module funciones

    ''' <summary>
    ''' Because HacerQuery hides errors, a failed query also yields the machine's Today.
    ''' </summary>
    Public Function BuscarFechaLocal() As Date
        Dim tabla As New DataTable
        Dim sql As String = "SELECT CURDATE()"
        tabla = BaseDatos.HacerQuery(sql, CadenaConex).Copy
        If tabla.Rows.Count > 0 Then
            Return CDate(tabla.Rows(0)("CURDATE()"))
        Else
            Return Today
        End If
    End Function
    Public Function BuscarUrlConex() As String
        Dim tabla As New DataTable
        Dim sql As String = "SELECT url FROM DS_CONEX WHERE Activo = '1' "
        tabla = BaseDatos.HacerQuery(sql, CadenaConex).Copy
        If tabla.Rows.Count > 0 Then
            Return CStr(tabla.Rows(0)("url"))
        Else
            Return UrlWeb
        End If
    End Function

    ''' <summary>
    ''' Decrypts the day column of the first SolreRelCon row twice, stores the number in
    ''' varDiasActivos and returns it. Any error is logged to the service log and gives 0, as does
    ''' an empty table.
    ''' </summary>
    Public Function VerificarSerialLocal() As Integer
        Try
            Dim wrapper As New Simple3Des("SU_CLAVE_DE_CIFRADO")
            Dim dt As New DataTable
            dt = BaseDatos.HacerQuery("SELECT TOP 1 * FROM SolreRelCon ", CadenaConex).Copy
            If dt.Rows.Count > 0 Then
                varDiasActivos = CInt(wrapper.DecryptData(wrapper.DecryptData(dt.Rows(0)("day"))))
                Return varDiasActivos
            Else
                Return 0
            End If
        Catch ex As Exception
            ModuloInternet.RegistrarLog("Error: " & ex.Message.ToString)
            Return 0
        End Try
    End Function
End Module
