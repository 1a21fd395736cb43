Partial Public Class frmActualizarPrecios
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' State of the worker ActualizadorPrecios (ActualizarPrecios): the form and the row it is on (Ctx), the text
    ''' it reports (Progreso), the item type (1 products, 2 services), the decimals and the row count.
    ''' </summary>
    Partial Friend NotInheritable Class ActualizadorPrecios
        Friend Ctx As New Contexto
        Friend Progreso As New EstadoProgreso
        Friend TipoActualizacion As Integer = 1
        Friend FormatoNumerico As Integer = 2
        Friend FilaActual As Integer = 0

        Friend NotInheritable Class Contexto
            Friend Frm As New DatosFila
            ' SAPROD carries PrecioI1 to PrecioI3.
            Friend SistemaFull As Boolean = False
        End Class

        Friend NotInheritable Class DatosFila
            Friend frmA As frmActualizarPrecios
            Friend Tasa As Double = 0
            Friend Contador As Integer = 0
            Friend Descripcion As String = ""
            Friend CostoBase, Precio1Base, Precio2Base, Precio3Base As Double
            Friend CostoDolar, Precio1Dolar, Precio2Dolar, Precio3Dolar As Double
            Friend Columna10, Columna11, Columna12 As Double
            Friend TipoIva As Integer
            Friend PorcentajeIva As Double
            Friend PrecioU1, PrecioU2, PrecioU3, PrecioUI1, PrecioUI2, PrecioUI3 As Double
            Friend Oferta1, Oferta2, Oferta3 As Double
            Friend CostoCalc, Precio1Calc, Precio2Calc, Precio3Calc As Double
        End Class

        Friend NotInheritable Class EstadoProgreso
            Friend MensajeActual As String = ""
        End Class
    End Class

End Class
