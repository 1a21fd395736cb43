' Builds a Markdown notice about a USD rate update and posts it through the Telegram Bot API to
' several chats. NotificarCambioDolar writes the text and collects recipients: the admin chat id,
' then the active rows of Ds_telegram_destinos in the company database. It then calls
' EnviarMensaje once for each recipient. Both methods only log failures to debug output, so
' database or network errors never reach the caller.
Imports System.Data.SqlClient
Imports System.Net.Http

Public Class TelegramHelper

    ''' <summary>
    ''' Notifica el cambio de tasa USD a todos los destinos activos de la empresa.
    ''' El chat_id de administración global siempre recibe la notificación.
    ''' </summary>
    Public Shared Sub NotificarCambioDolar(token As String, chatIdAdm As String,
                                            connEmpresa As String,
                                            tasaAnterior As Decimal, tasaNueva As Decimal,
                                            userSaint As String)
        ' An empty token skips everything, including the database read.
        If String.IsNullOrEmpty(token) Then Return

        ' --- Armar mensaje ---
        Dim variacion  As Decimal = Math.Round(tasaNueva - tasaAnterior, 2)
        ' A variation of zero or less gets the falling emoji.
        Dim emoji      As String  = If(variacion > 0, "📈", "📉")
        ' Negative values already print their own minus sign, so only positive ones need a plus.
        Dim signo      As String  = If(variacion > 0, "+", "")
        ' For example, 36.50 to 37.00 gives 0.50 and 0.50 / 36.50 × 100 ≈ 1.37; a previous rate of
        ' zero yields 0 instead of dividing by zero.
        Dim porcentaje As Decimal = If(tasaAnterior <> 0, Math.Round((variacion / tasaAnterior) * 100, 2), 0D)
        Dim signoP     As String  = If(porcentaje > 0, "+", "")

        Dim mensaje As String
        If tasaNueva <> tasaAnterior Then
            mensaje = $"✅ *Tasa USD actualizada* {emoji}" & Chr(10) &
                      $"💵 Anterior: `Bs. {tasaAnterior:N2}`" & Chr(10) &
                      $"💵 Nueva:    `Bs. {tasaNueva:N2}`" & Chr(10) &
                      $"📊 Variación: `{signo}{variacion:N2} Bs. ({signoP}{porcentaje:N2}%)`" & Chr(10) &
                      $"👤 Usuario: `{userSaint}`" & Chr(10) &
                      $"🕐 {DateTime.Now:dd/MM/yyyy HH:mm:ss}"
        Else
            mensaje = "ℹ️ *Tasa USD sin cambios*" & Chr(10) &
                      $"💵 Tasa actual: `Bs. {tasaNueva:N2}`" & Chr(10) &
                      $"👤 Usuario: `{userSaint}`" & Chr(10) &
                      $"🕐 {DateTime.Now:dd/MM/yyyy HH:mm:ss}"
        End If

        ' --- Recopilar destinatarios: admin global + empresa actual ---
        Dim destinatarios As New List(Of String)
        ' The admin id goes in first, so a matching row from the table is skipped as a duplicate.
        If Not String.IsNullOrEmpty(chatIdAdm) Then destinatarios.Add(chatIdAdm)

        Try
            Using cn As New SqlConnection(connEmpresa)
                cn.Open()
                Using cmd As New SqlCommand(
                    "SELECT chat_id FROM Ds_telegram_destinos WHERE activo = 1", cn)
                    Using rdr = cmd.ExecuteReader()
                        While rdr.Read()
                            Dim chatId = rdr("chat_id").ToString().Trim()
                            ' The exact, trimmed comparison keeps a chat from receiving the
                            ' message twice.
                            If Not destinatarios.Contains(chatId) Then
                                destinatarios.Add(chatId)
                            End If
                        End While
                    End Using
                End Using
            End Using
        Catch ex As Exception
            ' After a database error, sending continues to whoever was already collected, possibly
            ' only the admin.
            System.Diagnostics.Debug.WriteLine("Error leyendo telegram_destinos: " & ex.Message)
        End Try

        ' --- Enviar a cada destinatario ---
        For Each chatId In destinatarios
            EnviarMensaje(token, chatId, mensaje)
        Next
    End Sub

    ''' <summary>Envía un mensaje de Telegram a un chat_id específico.</summary>
    Public Shared Sub EnviarMensaje(token As String, chatId As String, mensaje As String)
        Try
            Dim url As String = $"{My.Settings.UrlApiTelegram}bot{token}/sendMessage"
            Dim parametros As New Dictionary(Of String, String) From {
                {"chat_id",    chatId},
                {"text",       mensaje},
                {"parse_mode", "Markdown"}
            }
            Using cliente As New HttpClient()
                Dim content = New FormUrlEncodedContent(parametros)
                ' Result blocks until Telegram answers, so recipients are served one after
                ' another.
                Dim resp = cliente.PostAsync(url, content).Result
                If Not resp.IsSuccessStatusCode Then
                    System.Diagnostics.Debug.WriteLine($"Telegram error [{chatId}]: {resp.StatusCode}")
                End If
            End Using
        Catch ex As Exception
            System.Diagnostics.Debug.WriteLine($"Telegram excepción [{chatId}]: {ex.Message}")
        End Try
    End Sub

End Class
