Imports System.IO

Public Class frmNewVersion

    ''' <summary>
    ''' End halts the whole program at once, whereas cmdContinuar only closes this form.
    ''' </summary>
    Private Sub cmdCerrar_Click(sender As Object, e As EventArgs)

        End

    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        LinkLabel1.LinkVisited = True

        System.Diagnostics.Process.Start("http://downloads.example/descargas/ActualizadorSolreRel.exe")
    End Sub

    Private Sub frmNewVersion_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The version is looked up anew on each load and kept in NumVersionNew besides the label.
        NumVersionNew = BuscarVersion()
        lblNumVersion.Text = NumVersionNew
    End Sub

    Private Sub cmdContinuar_Click(sender As Object, e As EventArgs) Handles cmdContinuar.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.WaitCursor

        Dim FileUrl As String = My.Settings.UrlActualizador
        Dim DirectoryPath As String = System.Environment.CurrentDirectory & "\"

        ' The updater goes into the current working directory, which may differ from the program
        ' folder, and runs only if the download succeeded and the file exists.
        If Descargar_Archivo(FileUrl, DirectoryPath & "ActualizadorSolreRel.exe") = True Then
            If File.Exists(DirectoryPath & "ActualizadorSolreRel.exe") Then
                System.Diagnostics.Process.Start(DirectoryPath & "ActualizadorSolreRel.exe")

                ' Exit returns here, so the cursor reset below still runs.
                Windows.Forms.Application.Exit()
            End If
        End If

        System.Windows.Forms.Cursor.Current = System.Windows.Forms.Cursors.Default

    End Sub
End Class
