Imports System.Net.Mail
Imports System.Net


Namespace Email.Functions
''' <summary>
''' Builds a plain-text message to a list of contacts and sends it through SmtpClient, with the
''' sender's display name taken from the mail configuration.
''' </summary>
Public Class CLF_Mail
    Private MyDirection As MailAddress
    Private EMail As MailMessage
    ''' <summary>
    ''' ArrayDirections is expected to hold only Estructura_datos_nuevo_contacto items, since each
    ''' is assigned to that type before its address is read.
    ''' </summary>
    Public Function SEND_MAIL(ByVal ArrayDirections As ArrayList, _
                              ByVal DataFrom As Structures.Email.CL_LANVALIO_Mail_config_client, _
                              ByVal TexBody As System.Text.StringBuilder, _
                              ByVal Subject As String, _
                              ByVal MailPriority As System.Net.Mail.MailPriority) As Boolean
        Dim SendOk As Boolean
        'Preparamos el origen del e-mail
        MyDirection = New MailAddress("remitente@mail.example", DataFrom.MyName)
        EMail = New MailMessage
        With EMail
            ' Encoding.Default is the machine's ANSI code page on .NET Framework, while recipient
            ' display names below are encoded as UTF-8.
            .BodyEncoding = System.Text.Encoding.Default
            .IsBodyHtml = False
            .From = MyDirection
            .Subject = Subject
            .Priority = MailPriority
            For i = 0 To ArrayDirections.Count - 1
                Dim ContactoUnitario As Structures.Estructura_datos_nuevo_contacto
                ContactoUnitario = ArrayDirections(i)
                ' MailAddress throws on a malformed address. Because this runs outside the Try,
                ' such an error propagates instead of returning False.
                Dim destino As New MailAddress(ContactoUnitario.E_Mail, ContactoUnitario.Nombre, System.Text.Encoding.UTF8)
                .To.Add(destino)
            Next
            .Body = TexBody.ToString
        End With

        '''''''''''''Configuraciones de servidor  smtp mail transfer Protocol
        ' Host, port and credentials come from the program's config file
        ' (system.net/mailSettings/smtp/network in App.config).
        ' The send waits for the server's answer, so only a delivered message returns True.
        Using client As New SmtpClient
            With client
                .EnableSsl = True
            End With
            ' Lets the UI process pending messages before the blocking Send call.
            My.Application.DoEvents()
            Try
                client.Send(EMail)
                ' An empty recipient list makes Send throw, which lands in the Catch below and
                ' returns False.
                SendOk = True
            Catch ex As Exception
                ' Any send failure is reported to the user in a message box rather than rethrown.
                MsgBox("No ha sido posible enviar el mensaje: " & ex.Message, MsgBoxStyle.Information, "ZenteDex Messenger 1.0")
                SendOk = False
            End Try
        End Using
        EMail.Dispose()
        Return SendOk
    End Function
    Public Sub New()
    End Sub
End Class
End Namespace
