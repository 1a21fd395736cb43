Imports System.Data.SqlClient
Imports System.Drawing.Printing
Imports System.Security.Permissions
Imports System.ServiceProcess
Imports ClosedXML.Excel

Partial Public Class mdiSolreRel
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

#End Region

End Class
