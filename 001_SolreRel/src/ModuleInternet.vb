' Downloads a URL to a local file while bypassing HTTP caches, showing any failure in a message
' box, and appends lines to a fixed log file.
Imports System.IO
Imports System.Net
Imports System.Net.Cache

Module ModuleInternet

    Public Function Descargar_Archivo(ByVal Url As String, ByVal Path_Destino As String) As Boolean
        ' -- Uso de Web Client
        Try
            Dim WebClient_Descarga As New WebClient()
            WebClient_Descarga.Headers.Add("Cache-Control", "no-cache, no-store, must-revalidate")
            WebClient_Descarga.Headers.Add("Pragma", "no-cache")
            ' NoCacheNoStore keeps the local .NET cache from answering or storing this response.
            WebClient_Descarga.CachePolicy = New RequestCachePolicy(RequestCacheLevel.NoCacheNoStore)
            WebClient_Descarga.DownloadFile(Url, Path_Destino)
            Descargar_Archivo = True
        Catch ex As Exception
            ' Any failure, such as a bad URL or an unwritable path, shows a dialog and returns
            ' False.
            MsgBox("Error al descargar: " & ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function
    Public Sub RegistrarLog(ByVal varMensaje As String)
        Dim Ruta As String = "C:\SolreRel\log_splash.txt"
        ' AppendText creates a missing file, but throws if the folder does not exist.
        Dim sw As StreamWriter = File.AppendText(Ruta)
        sw.WriteLine(varMensaje)
        sw.Flush()
        sw.Close()
    End Sub
End Module
