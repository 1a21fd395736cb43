' Network and logging helpers: file download and upload through My.Computer.Network, a
' form-encoded HTTP POST that returns the reply body, and an append-only log file. Download and
' upload report failure as False, while errors from the POST reach its caller.
Imports System.IO
Imports System.Net

Imports System.Text


Module ModuloInternet

    ''' <summary>
    ''' On Error Resume Next turns any failure into a nonzero Err.Number. The call shows progress
    ''' UI, waits up to 5000 ms for a connection and overwrites an existing destination.
    ''' </summary>
    Public Function Descargar_Archivo(ByVal Url As String, ByVal Path_Destino As String) As Boolean
        On Error Resume Next
        My.Computer.Network.DownloadFile(Url, Path_Destino, "", "", True, 5000, True)
        If Err.Number = 0 Then
            Descargar_Archivo = True
            Exit Function
        Else
            Descargar_Archivo = False
        End If
        Err.Clear()
        Return Descargar_Archivo
    End Function

    ''' <summary>
    ''' Shows progress UI, times out after 5000 ms and returns False on any exception.
    ''' </summary>
    Public Function Cargar_Archivo(ByVal Url As String, ByVal Path_Archivo As String, ByVal usuario As String, ByVal password As String) As Boolean
        Try
            My.Computer.Network.UploadFile(Path_Archivo, Url, usuario, password, True, 5000, FileIO.UICancelOption.DoNothing)
            Cargar_Archivo = True
        Catch ex As Exception
            Cargar_Archivo = False
        End Try

    End Function


    Public Function Hacer_Ping(ByVal URL As String) As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Data is sent as is, so it must already be escaped, for example by parseStringSync.
    ''' ContentLength counts UTF-8 bytes: a=ñ is three characters but four bytes. Turning off
    ''' Expect100Continue applies process-wide.
    ''' </summary>
    Public Function GetResponse_POST(ByVal Url As String, ByVal Data As String) As String
        System.Net.ServicePointManager.Expect100Continue = False
        Dim request As WebRequest = WebRequest.Create(Url)
        request.Method = "POST"
        Dim postData As String = (Data)
        Dim byteArray As Byte() = Encoding.UTF8.GetBytes(postData)
        request.ContentType = "application/x-www-form-urlencoded"
        request.ContentLength = byteArray.Length
        Dim dataStream As Stream = request.GetRequestStream()
        dataStream.Write(byteArray, 0, byteArray.Length)
        dataStream.Close()
        Dim response As WebResponse = request.GetResponse()
        Console.WriteLine(CType(response, HttpWebResponse).StatusDescription)
        dataStream = response.GetResponseStream()
        Dim reader As New StreamReader(dataStream)
        Dim responseFromServer = reader.ReadToEnd()
        Console.WriteLine(responseFromServer)
        ' Also kept in the shared MensajeError, which each call overwrites.
        MensajeError = responseFromServer
        reader.Close()
        dataStream.Close()
        response.Close()
        Return responseFromServer
    End Function

    ''' <summary>
    ''' Appends one line per call and creates the file if needed. The folder C:\SolreRel must
    ''' already exist.
    ''' </summary>
    Public Sub RegistrarLog(varMensaje As String)
        Dim RutaArchivo As String = "C:\SolreRel\Log_Licencia_Services.txt"
        Dim fic As StreamWriter = File.AppendText(RutaArchivo)
        fic.WriteLine(varMensaje)
        fic.Flush()
        fic.Close()
    End Sub
End Module
