Imports System.Configuration
Imports System.Net
Imports System.Reflection
Imports System.Security.Cryptography.X509Certificates
Imports System.Xml

''' <summary>
''' Sends through Debian's aiosmtpd, started on 127.0.0.1 at a free port with a Maildir and
''' STARTTLS on a certificate made for the test, and pointed at through this test's own config
''' (system.net/mailSettings/smtp/network).
''' </summary>
Public Class CorreoTests

    <Fact>
    Public Sub Enviar_manda_el_texto_codificado_a_los_contactos_marcados()
        ' The mailbox is emptied on each run, so the single-file check later counts only this
        ' run's message.
        Dim Buzon As String = Path.Combine(Path.GetTempPath(), "zentedex-maildir")
        If Directory.Exists(Buzon) Then Directory.Delete(Buzon, True)
        Environment.SetEnvironmentVariable("OPENSSL_CONF", Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "tls.cnf"))
        Dim Certificado As String = Path.Combine(Path.GetTempPath(), "zentedex-smtp")
        Process.Start("openssl", "req -x509 -newkey rsa:2048 -nodes -days 1 -subj /CN=127.0.0.1 -addext subjectAltName=IP:127.0.0.1 -keyout " & Certificado & ".key -out " & Certificado & ".pem").WaitForExit()
        Dim Propio As New X509Certificate2(Certificado & ".pem")
        ' This callback is process-wide, so it also covers the program's own SMTP sends. It
        ' accepts only the certificate made just above, matched by its thumbprint.
        ServicePointManager.ServerCertificateValidationCallback = Function(Emisor, Recibido, Cadena, Errores) New X509Certificate2(Recibido).Thumbprint = Propio.Thumbprint
        Dim Puerto As Integer
        ' IniciarServidor picks the free port, passes it into this argument function and waits
        ' until the port accepts connections. The Mailbox handler stores each message in the
        ' Maildir.
        Dim Servidor = IniciarServidor("/usr/bin/python3", Function(P) "-m aiosmtpd -n -l 127.0.0.1:" & P & " -c aiosmtpd.handlers.Mailbox " & Buzon & " --tlscert " & Certificado & ".pem --tlskey " & Certificado & ".key", Puerto)
        Dim Configuracion As String = AppDomain.CurrentDomain.SetupInformation.ConfigurationFile
        Dim Xml As New XmlDocument
        Xml.Load(Configuracion)
        ' The send settings are rewritten in this test's config file on disk, pointing the program
        ' at the local server and its port.
        Dim Red = CType(Xml.SelectSingleNode("//system.net/mailSettings/smtp/network"), XmlElement)
        Red.SetAttribute("host", "127.0.0.1")
        Red.SetAttribute("port", Puerto.ToString)
        ' The test server keeps no accounts.
        Red.RemoveAttribute("userName")
        Red.RemoveAttribute("password")
        Xml.Save(Configuracion)
        ConfigurationManager.RefreshSection("system.net/mailSettings/smtp")
        ' Mono reads the config file once per domain and RefreshSection does not read it again:
        ' dropping Mono's cached Configuration makes the next GetSection read the file anew.
        Dim Sistema = GetType(ConfigurationManager).GetField("configSystem", BindingFlags.NonPublic Or BindingFlags.Static)?.GetValue(Nothing)
        ' Both lookups use ?., so on a runtime without these private fields this step is skipped
        ' and only RefreshSection applies.
        Sistema?.GetType().GetField("cfg", BindingFlags.NonPublic Or BindingFlags.Instance)?.SetValue(Sistema, Nothing)
        ' The Finally block stops the server and removes the mailbox even when an assertion fails.
        Try
            EnHilo(Sub()
                       Arrancar()
                       Dim Firma As New ZenteDex.Structures.Email.CL_LANVALIO_Mail_config_client With {.MyName = "Ana", .MyMail_direction = "ana@example.com", .IsDefined = True}
                       ' Saves a configured sender, whose MyName "Ana" shows up later in the
                       ' subject line.
                       Call New ZenteDex.Functions.FrmOptions.CLF_FrmOptions().F_serializar_configuracion_mail_user(Firma)
                       Dim F = ZenteDex.My.Forms.FrmPrincipal
                       AgregarContacto("Luis", "luis@example.com")
                       AgregarContacto("Eva", "eva@example.com")
                       F.rTXT.Text = "hola mundo"
                       F.ToolStripTextBoxPassword.Text = "clave1"
                       F.ButtonCodificar.PerformClick()
                       F.TextBoxSubject.Text = "Lee esto"
                       ' Index 2 gives the "Importance: high" header checked below.
                       F.ComboBoxMailPriority.SelectedIndex = 2
                       ' No contact checked: a box says so, and nothing goes out.
                       Responder(DialogResult.OK, Sub() F.ButtonEnviarEmail.PerformClick())
                       ' Contacts were added as Luis and then Eva, so index 1 checks Eva, the only
                       ' recipient expected.
                       F.CheckedListBox.SetItemChecked(1, True)
                       F.ButtonEnviarEmail.PerformClick()
                       Dim Nuevos = Path.Combine(Buzon, "new")
                       ' Pumps the program's messages until a file appears in new, or until the
                       ' default 20 seconds pass.
                       Esperar(Function() Directory.Exists(Nuevos) AndAlso Directory.GetFiles(Nuevos).Length > 0)
                       Dim Correo = File.ReadAllText(Assert.Single(Directory.GetFiles(Nuevos)))
                       ' After CRs are dropped, the first blank line splits the headers from the
                       ' body.
                       Dim Partes = Correo.Replace(vbCr, "").Split({vbLf & vbLf}, 2, StringSplitOptions.None)
                       Assert.Contains(vbLf & "To: ""Eva"" <eva@example.com>" & vbLf, Partes(0))
                       Assert.Contains(vbLf & "Subject: Tienes un nuevo mensaje secreto!  Ana dice: Lee esto" & vbLf, Partes(0))
                       Assert.Contains(vbLf & "Importance: high" & vbLf, Partes(0))
                       ' The body arrives as base64 UTF-8 split over lines, so the lines are
                       ' joined before decoding.
                       Dim Cuerpo = Text.Encoding.UTF8.GetString(Convert.FromBase64String(Partes(1).Replace(vbLf, "")))
                       ' rTXT holds LF line ends while the mail body has CRLF, so the text is
                       ' converted before the compare.
                       Assert.Contains(F.rTXT.Text.Replace(vbLf, vbCrLf), Cuerpo)
                       ' With the server gone the send fails: a box says so, and nothing is reported as sent.
                       Servidor.Kill()
                       Servidor.WaitForExit()
                       ' Clearing the label lets the check below show that the failed send wrote
                       ' no status.
                       F.ToolStripStatusLabelInfor.Text = ""
                       ' Exactly one box opens, titled with the program's name.
                       Assert.Equal({"ZenteDex Messenger 1.0"}, Responder(DialogResult.OK, Sub() F.ButtonEnviarEmail.PerformClick()))
                       Assert.Equal("", F.ToolStripStatusLabelInfor.Text)
                   End Sub)
        Finally
            If Not Servidor.HasExited Then Servidor.Kill()
            Directory.Delete(Buzon, True)
        End Try
    End Sub
End Class
