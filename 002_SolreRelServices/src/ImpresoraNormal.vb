''' <summary>
''' Holds one shared routine that takes a start date and an end date.
''' </summary>
Public Class ImpresoraNormal

    Public Shared Sub ProductosFac(ByVal FechaD As Date, ByVal FechaH As Date)
    End Sub

End Class
