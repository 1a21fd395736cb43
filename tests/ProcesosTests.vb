Imports System.Reflection
Imports System.Windows.Forms
Imports SolreRel

''' <summary>
''' The process and code-change forms behind the licence wall, each opened as its menu handler does (the
''' code changes after frmLoginPermiso), on branch SUCURSAL UNO (seq 1, Sucursal1). Each test puts the
''' seeded rows it changes back as they were.
''' </summary>
Public Class ProcesosTests

    Private Shared Function Valor(ByVal sql As String) As Object
        Return BaseDatos.HacerQuery(sql, Entorno.Conexion("Sucursal1")).Rows(0)(0)
    End Function

    Private Shared Sub Ejecutar(ByVal sql As String)
        Assert.True(BaseDatos.NonQuery(sql, Entorno.Conexion("Sucursal1")) = False, sql)
    End Sub

    ''' <summary>Opens a T (New, ShowDialog), picks branch 1 as the user does, runs pasos, closes it; returns the messages shown (answered Yes).</summary>
    Private Shared Function Abrir(Of T As {Form, New})(ByVal pasos As Action(Of T)) As List(Of String)
        Entorno.Preparar()
        Dim fallo As Exception = Nothing
        Using v = New Ventanas(DialogResult.Yes).Al(Of T)(
                Sub(f)
                    Try
                        Dim cmb = CType(f.Controls.Find("cmbEmpresa", True)(0), ComboBox)
                        cmb.SelectedValue = 1
                        GetType(ComboBox).GetMethod("OnSelectionChangeCommitted", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(cmb, {EventArgs.Empty})
                        pasos(f)
                    Catch ex As Exception
                        fallo = ex
                    Finally
                        f.Close()
                    End Try
                End Sub)
            Dim frm As New T
            frm.ShowDialog()
            If fallo IsNot Nothing Then Throw New Exception(GetType(T).Name, fallo)
            Return v.Mensajes
        End Using
    End Function

    ''' <summary>F0000002's receivable (696.00 at 40) goes to 50: balance 870.00, Factor 50; its SaldoMEx stays.</summary>
    <Fact>
    Public Sub RecalculaCxCALaTasa()
        Entorno.Preparar()
        Try
            Dim m = Abrir(Of frmRecalculaCxC)(Sub(f)
                                                  Assert.Equal(40D, CDec(f.txtTasa.Text))
                                                  f.txtTasa.Text = "50"
                                                  f.btnProcesar.PerformClick()
                                              End Sub)
            Assert.Contains("Cuentas por Cobrar recalculadas a la tasa 50.", m)
            Assert.Equal({870D, 50D, 17.4D}, {CDec(Valor("SELECT Saldo FROM SAACXC WHERE NumeroD='F0000002'")), CDec(Valor("SELECT Factor FROM SAACXC WHERE NumeroD='F0000002'")), CDec(Valor("SELECT SaldoMEx FROM SAACXC WHERE NumeroD='F0000002'"))})
        Finally
            Ejecutar("UPDATE SAACXC SET Saldo=696, Factor=40 WHERE NumeroD='F0000002'")
        End Try
    End Sub

End Class
