Imports System.Net
Imports System.Net.Sockets

''' <summary>
''' The banner through the ad server stand-in (stubs/AdServer), reached as the HTTP proxy.
''' </summary>
Public Class PublicidadTests

    Private Function Servir(ByVal Carpeta As String) As Process
        Dim Libre As New TcpListener(IPAddress.Loopback, 0)
        Libre.Start()
        Dim Puerto As Integer = CType(Libre.LocalEndpoint, IPEndPoint).Port
        Libre.Stop()
        Dim Servidor = Process.Start(New ProcessStartInfo("mono", Path.Combine(Carpeta_tests, "AdServer.exe") & " " & Puerto & " """ & Carpeta & """") With {.UseShellExecute = False})
        For Intento As Integer = 1 To 100
            Try
                Call New TcpClient("127.0.0.1", Puerto).Close()
                Exit For
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
        WebRequest.DefaultWebProxy = New WebProxy("http://127.0.0.1:" & Puerto)
        Return Servidor
    End Function

    Private ReadOnly Property Carpeta_tests As String
        Get
            Return AppDomain.CurrentDomain.BaseDirectory
        End Get
    End Property

    Private Sub Esperar(ByVal Condicion As Func(Of Boolean))
        Dim Limite = Now.AddSeconds(20)
        Do Until Condicion() OrElse Now > Limite
            Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    <Fact>
    Public Sub El_banner_muestra_el_primer_cliente_de_la_lista()
        Dim Servidor = Servir(Path.Combine(Carpeta_tests, "www"))
        Try
            EnHilo(Sub()
                       Arrancar(Internet_is_on:=True)
                       Dim F = ZenteDex.My.Forms.FrmPrincipal
                       Esperar(Function() F.ClientWeb.URL_web <> "")
                       Assert.Equal("http://www.cliente-uno.example", F.ClientWeb.URL_web)
                       Assert.Equal("Cliente Uno: todo para tu casa en http://www.cliente-uno.example", F.ClientWeb.TexE_mail)
                       Assert.Equal("http://www.messenger-site.example/publi/banners/cliente1.gif", F.PictureBoxPubli.ImageLocation)
                       Assert.NotNull(F.PictureBoxPubli.Image)
                   End Sub)
        Finally
            Servidor.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub Una_lista_corta_deja_el_banner_de_reserva()
        Dim Carpeta = Path.Combine(Path.GetTempPath(), "zentedex-publi-corta")
        Directory.CreateDirectory(Path.Combine(Carpeta, "publi", "banners"))
        File.WriteAllText(Path.Combine(Carpeta, "publi", "urlpubli.txt"), "http://www.cliente-uno.example" & vbLf & "http://www.messenger-site.example/publi/banners/cliente1.gif" & vbLf)
        File.Copy(Path.Combine(Carpeta_tests, "www", "publi", "banners", "banner1.gif"), Path.Combine(Carpeta, "publi", "banners", "banner1.gif"), True)
        Dim Servidor = Servir(Carpeta)
        Try
            EnHilo(Sub()
                       Arrancar()
                       Dim F = ZenteDex.My.Forms.FrmPrincipal
                       F.PublicityToolStripMenuItem2.PerformClick()
                       ZenteDex.My.Forms.FrmPublicityControl.Button2.PerformClick()
                       Esperar(Function() F.ClientWeb.URL_web <> "")
                       Assert.Equal("http://www.messenger-site.example", F.ClientWeb.URL_web)
                       Assert.Equal("http://www.messenger-site.example/publi/banners/banner1.gif", F.PictureBoxPubli.ImageLocation)
                       ZenteDex.My.Forms.FrmPublicityControl.Button1.PerformClick()
                       Assert.False(ZenteDex.My.Forms.FrmPublicityControl.Visible)
                   End Sub)
        Finally
            Servidor.Kill()
            Directory.Delete(Carpeta, True)
        End Try
    End Sub
End Class
