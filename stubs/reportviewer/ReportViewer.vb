' Stands in for the Microsoft.Reporting.WinForms.ReportViewer control. Renderer: a plain stand-in that shows,
' in the window, the report's parameters with their values and the rows bound to its data set (a DataGridView),
' or the processing error the real viewer would show in its place. Its Imprimir button raises Print and then,
' unless cancelled, PrintingBegin, and prints nothing.
Imports System.Drawing
Imports System.Windows.Forms

Public Class ReportViewer
    Inherits UserControl

    Public Event Print As ReportPrintEventHandler
    Public Event PrintingBegin As ReportPrintEventHandler

    Public Property ProcessingMode As ProcessingMode = ProcessingMode.Remote
    Public ReadOnly Property LocalReport As New LocalReport
    Public ReadOnly Property ServerReport As New ServerReport

    Private ReadOnly barra As New FlowLayoutPanel With {.Dock = DockStyle.Top, .AutoSize = True}
    Private WithEvents btnImprimir As New Button With {.Name = "Imprimir", .Text = "Imprimir", .AutoSize = True}
    Private ReadOnly lblParametros As New Label With {.Name = "Parametros", .AutoSize = True}
    Private ReadOnly lblMensaje As New Label With {.Name = "Mensaje", .AutoSize = True, .ForeColor = Color.DarkRed}
    Private ReadOnly grid As New DataGridView With {.Name = "Datos", .Dock = DockStyle.Fill, .ReadOnly = True,
        .AllowUserToAddRows = False, .AllowUserToDeleteRows = False}

    Public Sub New()
        barra.Controls.AddRange({btnImprimir, lblParametros, lblMensaje})
        Controls.Add(grid)
        Controls.Add(barra)
    End Sub

    ''' <summary>The stand-in has one layout for every mode.</summary>
    Public Sub SetDisplayMode(mode As DisplayMode)
    End Sub

    ''' <summary>Processes the local report and shows it: parameters, then the rows of its first data set.</summary>
    Public Sub RefreshReport()
        lblMensaje.Text = ""
        grid.DataSource = Nothing
        Try
            Dim faltan = LocalReport.DataSetsDeclarados.Where(Function(n) Not LocalReport.DataSources.Any(Function(d) d.Name = n)).ToList()
            If faltan.Count > 0 Then
                Throw New InvalidOperationException("A data source instance has not been supplied for the data source '" & faltan(0) & "'.")
            End If
            lblParametros.Text = String.Join("   ", LocalReport.ParametrosDeclarados.Select(
                Function(p) p & ": " & If(LocalReport.Valores.ContainsKey(p), String.Join(", ", LocalReport.Valores(p)), "")))
            If LocalReport.DataSetsDeclarados.Count > 0 Then grid.DataSource = LocalReport.Tabla(LocalReport.DataSetsDeclarados(0))
        Catch ex As Exception
            lblParametros.Text = ""
            lblMensaje.Text = "An error occurred during local report processing. " & ex.Message
        End Try
    End Sub

    Private Sub btnImprimir_Click(sender As Object, e As EventArgs) Handles btnImprimir.Click
        Dim args As New ReportPrintEventArgs
        RaiseEvent Print(Me, args)
        If Not args.Cancel Then RaiseEvent PrintingBegin(Me, args)
    End Sub
End Class
