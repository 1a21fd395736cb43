' Stands in for the small types of Microsoft.Reporting.WinForms (ReportViewer) that SolreRel names:
' ReportDataSource, ReportParameter, Warning, ProcessingMode, DisplayMode, CreateStreamCallback,
' ReportPrintEventArgs and its handler, and ServerReport (only its BearerToken, set by the designer).

''' <summary>Local processing (the report is processed in this process) or remote (a report server).</summary>
Public Enum ProcessingMode
    Local = 0
    Remote = 1
End Enum

Public Enum DisplayMode
    Normal = 0
    PrintLayout = 1
End Enum

''' <summary>A named set of rows bound to the data set of the same name declared in the .rdlc.</summary>
Public Class ReportDataSource
    Public Property Name As String
    Public Property Value As Object

    Public Sub New(name As String, dataSourceValue As Object)
        Me.Name = name
        Me.Value = dataSourceValue
    End Sub
End Class

''' <summary>A value for a parameter the report declares, matched by name.</summary>
Public Class ReportParameter
    Public Property Name As String
    Public ReadOnly Property Values As New System.Collections.Specialized.StringCollection

    Public Sub New(name As String, value As String)
        Me.Name = name
        Values.Add(value)
    End Sub
End Class

''' <summary>A warning raised while rendering.</summary>
Public Class Warning
End Class

Public Delegate Function CreateStreamCallback(name As String, extension As String, encoding As System.Text.Encoding,
                                              mimeType As String, willSeek As Boolean) As System.IO.Stream

Public Class ReportPrintEventArgs
    Inherits System.ComponentModel.CancelEventArgs
End Class

Public Delegate Sub ReportPrintEventHandler(sender As Object, e As ReportPrintEventArgs)

''' <summary>Report server settings; SolreRel processes its reports locally, so only the token the designer sets.</summary>
Public Class ServerReport
    Public Property BearerToken As String
End Class
