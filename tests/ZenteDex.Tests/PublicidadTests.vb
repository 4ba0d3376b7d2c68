Imports System.Net

''' <summary>
''' The banner through the ad server stand-in (stubs/AdServer), reached as the HTTP proxy.
''' </summary>
Public Class PublicidadTests

    ''' <summary>
    ''' Runs AdServer.exe from the test directory, passing it a port and the folder to serve, with
    ''' both paths quoted so spaces survive. The port filled in by IniciarServidor then becomes the
    ''' default web proxy, so every web request the program makes is answered by this server.
    ''' </summary>
    Private Function Servir(ByVal Carpeta As String) As Process
        Dim Puerto As Integer
        Dim Servidor = IniciarServidor("mono", Function(P) """" & Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AdServer.exe") & """ " & P & " """ & Carpeta & """", Puerto)
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Puerto)
        Return Servidor
    End Function

    <Fact>
    Public Sub El_banner_muestra_el_primer_cliente_de_la_lista()
        ' Serves the www folder copied beside the test assembly.
        Dim Servidor = Servir(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
        Try
            EnHilo(Sub()
                       ' Internet_is_on:=True lets this start request the advertising list. The
                       ' test waits until the banner's target URL is filled before checking the
                       ' link, the mail text and the image location.
                       Arrancar(Internet_is_on:=True)
                       Dim F = ZenteDex.My.Forms.FrmPrincipal
                       Esperar(Function() F.ClientWeb.URL_web <> "")
                       Assert.Equal("http://www.cliente-uno.example", F.ClientWeb.URL_web)
                       Assert.Equal("Cliente Uno: todo para tu casa en http://www.cliente-uno.example", F.ClientWeb.TexE_mail)
                       Assert.Equal("http://www.messenger-site.example/publi/banners/cliente1.gif", F.PictureBoxPubli.ImageLocation)
                       Assert.NotNull(F.PictureBoxPubli.Image)
                   End Sub)
        Finally
            ' The server process is killed in Finally so that a failed assertion does not leave it
            ' running.
            Servidor.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Una_lista_corta_deja_el_banner_de_reserva()
        ' Builds a folder whose list holds only a link line and an image line, with no text line,
        ' and copies the banner1.gif fallback image into it.
        Dim Carpeta = Path.Combine(Path.GetTempPath(), "zentedex-publi-corta")
        Directory.CreateDirectory(Path.Combine(Carpeta, "publi", "banners"))
        File.WriteAllText(Path.Combine(Carpeta, "publi", "urlpubli.txt"), "http://www.cliente-uno.example" & vbLf & "http://www.messenger-site.example/publi/banners/cliente1.gif" & vbLf)
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www", "publi", "banners", "banner1.gif"), Path.Combine(Carpeta, "publi", "banners", "banner1.gif"), True)
        Dim Servidor = Servir(Carpeta)
        Try
            EnHilo(Sub()
                       Arrancar()
                       Dim F = ZenteDex.My.Forms.FrmPrincipal
                       ' This start does not pass Internet_is_on, so the list is fetched through
                       ' the publicity control form instead, by pressing its Button2.
                       F.PublicityToolStripMenuItem2.PerformClick()
                       ZenteDex.My.Forms.FrmPublicityControl.Button2.PerformClick()
                       Esperar(Function() F.ClientWeb.URL_web <> "")
                       ' With only two lines in the list, the client entry is not used and the
                       ' program's own site and banner1.gif are shown.
                       Assert.Equal("http://www.messenger-site.example", F.ClientWeb.URL_web)
                       Assert.Equal("http://www.messenger-site.example/publi/banners/banner1.gif", F.PictureBoxPubli.ImageLocation)
                       ' A banner that cannot be fetched leaves no image.
                       File.WriteAllText(Path.Combine(Carpeta, "publi", "urlpubli.txt"), "http://www.cliente-uno.example" & vbLf & "http://www.messenger-site.example/publi/banners/no-existe.gif" & vbLf & "Cliente Uno" & vbLf)
                       ' The list now has three lines but points at an image the server cannot
                       ' supply. Button2 switches to the client link, yet the picture box is left
                       ' without an image.
                       ZenteDex.My.Forms.FrmPublicityControl.Button2.PerformClick()
                       Esperar(Function() F.ClientWeb.URL_web = "http://www.cliente-uno.example")
                       Assert.Null(F.PictureBoxPubli.Image)
                       ' Button1 must leave the publicity control form hidden.
                       ZenteDex.My.Forms.FrmPublicityControl.Button1.PerformClick()
                       Assert.False(ZenteDex.My.Forms.FrmPublicityControl.Visible)
                   End Sub)
        Finally
            Servidor.Kill()
            ' The temporary folder is removed after the server is stopped.
            Directory.Delete(Carpeta, True)
        End Try
    End Sub
End Class
