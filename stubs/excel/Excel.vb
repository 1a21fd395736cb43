' Stands in for Excel's COM automation (Microsoft.Office.Interop.Excel), which neither Mono nor this host has.
' Only what SolreRel calls (frmCargaMasiva.cmdExportar_Click): CreateObject("Excel.Application"), Visible,
' Workbooks.Add, ActiveSheet, Cells(fila, columna).Value, Cells.Range("A2:A2").NumberFormat, Columns.AutoFit,
' Rows.AutoFit, SaveAs, Workbooks.Close and Quit. ClosedXML does the work, so SaveAs writes a real .xlsx.
'
' How CreateObject finds it: Mono has no COM. Mono's Microsoft.VisualBasic (Interaction.CreateObject, through its
' OnMono.TypeOfProgId) loads the calling assembly and every *.dll and *.exe in AppDomain.BaseDirectory and in the
' calling assembly's folder, takes the first class that is neither abstract nor ComImport whose ProgIdAttribute
' value (or, when it has none, its full name) equals the ProgId ignoring case, and makes it with
' Activator.CreateInstance. So Application below carries <ProgId("Excel.Application")> and a public constructor
' without arguments, and this assembly must sit beside SolreRel.exe: 001's project reference copies it there.
Imports System.Globalization
Imports System.IO
Imports System.Runtime.InteropServices
Imports ClosedXML.Excel

<ProgId("Excel.Application")>
Public Class Application

    Public Property Visible As Boolean
    Public ReadOnly Property Workbooks As Workbooks

    Public Sub New()
        Workbooks = New Workbooks()
    End Sub

    ''' <summary>The columns of the active sheet (of the last workbook opened).</summary>
    Public ReadOnly Property Columns As Range
        Get
            Return New Range(Workbooks.Activo.Hoja.Hoja.AsRange(), Range.Tipo.Columnas)
        End Get
    End Property

    Public ReadOnly Property Rows As Range
        Get
            Return New Range(Workbooks.Activo.Hoja.Hoja.AsRange(), Range.Tipo.Filas)
        End Get
    End Property

    Public Sub Quit()
        Workbooks.Close()
    End Sub

End Class

Public Class Workbooks

    Private ReadOnly libros As New List(Of Workbook)

    Friend ReadOnly Property Activo As Workbook
        Get
            If libros.Count = 0 Then Throw New COMException("No hay ningún libro abierto.")
            Return libros(libros.Count - 1)
        End Get
    End Property

    ''' <summary>A new workbook with one empty sheet, as Excel makes it.</summary>
    Public Function Add() As Workbook
        Dim libro As New Workbook()
        libros.Add(libro)
        Return libro
    End Function

    Public Sub Close()
        For Each libro In libros
            libro.Close()
        Next
        libros.Clear()
    End Sub

End Class

Public Class Workbook

    Private ReadOnly libro As New XLWorkbook()
    Friend ReadOnly Hoja As Worksheet

    Friend Sub New()
        Hoja = New Worksheet(libro.AddWorksheet("Hoja1"))
    End Sub

    Public ReadOnly Property ActiveSheet As Object
        Get
            Return Hoja
        End Get
    End Property

    ''' <summary>Excel adds the default extension (.xlsx) to a name that has none.</summary>
    Public Sub SaveAs(Filename As Object)
        Dim ruta As String = CStr(Filename)
        If Path.GetExtension(ruta) = "" Then ruta &= ".xlsx"
        libro.SaveAs(ruta)
    End Sub

    Public Sub Close()
        libro.Dispose()
    End Sub

End Class

Public Class Worksheet

    Friend ReadOnly Hoja As IXLWorksheet

    Friend Sub New(hoja As IXLWorksheet)
        Me.Hoja = hoja
    End Sub

    Public ReadOnly Property Cells As Range
        Get
            Return New Range(Hoja.AsRange(), Range.Tipo.Celdas)
        End Get
    End Property

End Class

Public Class Range

    Friend Enum Tipo
        Celdas
        Columnas
        Filas
    End Enum

    Private ReadOnly rango As IXLRange
    Private ReadOnly clase As Tipo

    Friend Sub New(rango As IXLRange, clase As Tipo)
        Me.rango = rango
        Me.clase = clase
    End Sub

    ''' <summary>The cell at row and column counted from this range's first cell (1-based).</summary>
    Default Public ReadOnly Property Item(RowIndex As Object, ColumnIndex As Object) As Range
        Get
            Return New Range(rango.Cell(Convert.ToInt32(RowIndex), Convert.ToInt32(ColumnIndex)).AsRange(), Tipo.Celdas)
        End Get
    End Property

    ''' <summary>An A1 address counted from this range's first cell.</summary>
    Public Function Range(Cell1 As Object) As Range
        Return New Range(rango.Range(CStr(Cell1)), Tipo.Celdas)
    End Function

    ''' <summary>Written to every cell; a cell formatted as text ("@") keeps the value as text, as Excel does.</summary>
    Public WriteOnly Property Value As Object
        Set(valor As Object)
            For Each celda In rango.Cells()
                If valor Is Nothing OrElse TypeOf valor Is DBNull Then
                    celda.Value = Blank.Value
                ElseIf celda.Style.NumberFormat.Format = "@" Then
                    celda.Value = Convert.ToString(valor, CultureInfo.CurrentCulture)
                Else
                    celda.Value = XLCellValue.FromObject(valor, CultureInfo.CurrentCulture)
                End If
            Next
        End Set
    End Property

    Public WriteOnly Property NumberFormat As Object
        Set(formato As Object)
            rango.Style.NumberFormat.Format = CStr(formato)
        End Set
    End Property

    ''' <summary>Widths (or heights) to the contents, for the columns (rows) of the range that hold any.</summary>
    Public Sub AutoFit()
        If clase = Tipo.Filas Then
            rango.RowsUsed().ToList().ForEach(Sub(f) f.WorksheetRow().AdjustToContents())
        Else
            rango.ColumnsUsed().ToList().ForEach(Sub(c) c.WorksheetColumn().AdjustToContents())
        End If
    End Sub

End Class
