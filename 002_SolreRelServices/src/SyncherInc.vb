''' <summary>
''' Queues synchronisation operations as rows in the syncher_buffer table on CadenaConex, and
''' escapes text for transport in URLs or form posts.
''' </summary>
Module SyncherInc

    Public varLineaTracking As String = ""
    Public varLineaGuiaDetalle As String = ""
    Private clave As String = ""
    Private res As String = ""
    ''' <summary>
    ''' Doubles single quotes in clave and Data so the SQL literals stay closed. The parameter clave
    ''' shadows the private field of the same name.
    ''' </summary>
    Public Sub IngOpSyncher(ByVal codoperacion As Integer, ByVal clave As String, ByVal Data As String)
        Dim sql As String = ""
        clave = Replace(clave, "'", "''")
        Data = Replace(Data, "'", "''")
        sql = "INSERT INTO syncher_buffer (operacion, clave, data) VALUES ('" & codoperacion & "','" & clave & "','" & Data & "')"
        BaseDatos.NonQuery(sql, CadenaConex)
    End Sub

    ''' <summary>
    ''' Escapes only percent, ampersand and characters above code 127, in unpadded hex, so a&amp;b
    ''' becomes a%26b.
    ''' </summary>
    Public Function parseString(ByVal elstring As String) As String
        Dim newstring As String = ""
        Dim caracter As String = ""
        Dim validos As String = ""
        Dim i As Integer = 0
        validos = "%&"
        For i = 1 To Len(elstring)
            caracter = Mid(elstring, i, 1)
            If Asc(caracter) > 127 Or InStr(validos, caracter) > 0 Then
                newstring = newstring & "%" & Hex(Asc(caracter))
            Else
                newstring = newstring & caracter
            End If
        Next
        Return newstring
    End Function
    ''' <summary>
    ''' Keeps ASCII letters, digits, dot and hyphen, and escapes everything else as two-digit hex,
    ''' so a space becomes %20 and a slash becomes %2F.
    ''' </summary>
    Public Function parseStringSync(ByVal elstring As String) As String
        Dim newstring As String = ""
        Dim caracter As String = ""
        Dim validos As String = ""
        Dim i As Integer = 0
        validos = "abcdefghijklmnopqrstuvwxyzABCDEFGHIJKLMNOPQRSTUVWXYZ0123456789.-"
        For i = 1 To Len(elstring)
            caracter = Mid(elstring, i, 1)
            If InStr(validos, caracter) > 0 Then
                newstring = newstring & caracter
            Else
                newstring = newstring & "%" & Hex(Asc(caracter)).PadLeft(2, "0"c)
            End If
        Next
        Return newstring

    End Function
End Module
