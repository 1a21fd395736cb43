''' <summary>
''' Encrypts and decrypts the report templates (.rtm) the code prints through PrnReports. The templates are
''' kept hidden by the product: neither their cipher nor their key is part of this code, so both calls
''' refuse, and the formats printed from decrypted templates stay unavailable.
''' </summary>
Public Class Encryptor

    Public Shared Sub EncryptFile(ByVal archivoOrigen As String, ByVal archivoDestino As String)
        Throw New NotSupportedException("Las plantillas de reporte cifradas no están disponibles: " & archivoOrigen)
    End Sub

    Public Shared Sub DecryptFile(ByVal archivoOrigen As String, ByVal archivoDestino As String)
        Throw New NotSupportedException("Las plantillas de reporte cifradas no están disponibles: " & archivoOrigen)
    End Sub

End Class
