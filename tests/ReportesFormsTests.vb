Imports System.Windows.Forms

Public Class ReportesFormsTests

    ''' <summary>
    ''' Opens the form as its menu handler does (New, then ShowDialog), picks the branch seq (0 leaves the
    ''' combo as it loads) and the dates, clicks Procesar and closes whatever window that opens. Returns the
    ''' table frmReporte bound (Nothing when no report opened) and the text of any message shown.
    ''' </summary>
    Private Shared Function Procesar(frm As Form, seq As Integer, Optional desde As Date = Nothing, Optional hasta As Date = Nothing) As Tuple(Of DataTable, String)
        Dim tabla As DataTable = Nothing, mensaje As String = ""
        Dim control = Function(nombre As String) frm.Controls.Find(nombre, True).FirstOrDefault()
        Dim abierto As New Timer With {.Interval = 50}
        AddHandler abierto.Tick,
            Sub()
                abierto.Stop()
                If seq > 0 Then CType(control("cmbEmpresa"), ComboBox).SelectedValue = seq
                If desde <> Nothing Then CType(control("dtpFechaInicial"), DateTimePicker).Value = desde
                If hasta <> Nothing Then CType(control("dtpFechaFinal"), DateTimePicker).Value = hasta
                Dim ventana As New Timer With {.Interval = 50}
                AddHandler ventana.Tick,
                    Sub()
                        For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x IsNot frm).ToList()
                            If TypeOf f Is SolreRel.frmReporte Then
                                tabla = CType(CType(f, SolreRel.frmReporte).ReportViewer1.LocalReport.DataSources(0).Value, DataTable)
                            Else
                                Dim campo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
                                mensaje &= If(campo Is Nothing, f.Text, CStr(campo.GetValue(f)))
                            End If
                            f.Close()
                        Next
                    End Sub
                ventana.Start()
                CType(control("cmdProcesar"), Button).PerformClick()
                ventana.Stop()
                CType(control("cmdCerrar"), Button).PerformClick()
            End Sub
        abierto.Start()
        frm.ShowDialog()
        Return Tuple.Create(tabla, mensaje)
    End Function

    <Fact>
    Public Sub SinSucursalPideEmpresa()
        Dim r = Procesar(New SolreRel.frmReporteIGTF, 0)
        Assert.Null(r.Item1)
        Assert.Equal("Debe seleccionar una empresa. Verifique.", r.Item2)
    End Sub

End Class
