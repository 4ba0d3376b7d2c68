' Stand-in for the advertising server (not rebuilt here): a plain HTTP server on 127.0.0.1 that
' serves the files of one folder by the request's path, whatever the host. The program reaches it
' as its HTTP proxy (http_proxy), so its fixed addresses stay as they are.
' Usage: AdServer.exe PORT [FOLDER]   (FOLDER defaults to www beside this program)
Imports System.Net
Imports System.Net.Sockets
Imports System.Text

Public Module Program

    Public Sub Main(ByVal Args() As String)
        Dim Carpeta As String = If(Args.Length > 1, Args(1), Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "www"))
        Dim Escucha As New TcpListener(IPAddress.Loopback, Integer.Parse(Args(0)))
        Escucha.Start()
        Do
            Using Cliente As TcpClient = Escucha.AcceptTcpClient(), Flujo As NetworkStream = Cliente.GetStream()
                Try
                    Atender(Flujo, Carpeta)
                Catch ex As IOException
                End Try
            End Using
        Loop
    End Sub

    ''' <summary>
    ''' Reads one request ("GET http://host/path HTTP/1.1" from a proxy client, or "GET /path")
    ''' and answers with the file at that path under Carpeta, or 404.
    ''' </summary>
    Private Sub Atender(ByVal Flujo As NetworkStream, ByVal Carpeta As String)
        Dim Lector As New StreamReader(Flujo, Encoding.ASCII)
        Dim Linea As String = Lector.ReadLine()
        If Linea Is Nothing Then Exit Sub
        Dim Peticion() As String = Linea.Split(" "c)
        Do While Lector.ReadLine() <> ""
        Loop
        Dim Destino As Uri = New Uri(New Uri("http://localhost/"), Peticion(1))
        Dim Archivo As String = Path.Combine(Carpeta, Uri.UnescapeDataString(Destino.AbsolutePath).TrimStart("/"c))
        Dim Cuerpo() As Byte = Encoding.ASCII.GetBytes("Not found")
        Dim Estado As String = "404 Not Found"
        If File.Exists(Archivo) Then
            Cuerpo = File.ReadAllBytes(Archivo)
            Estado = "200 OK"
        End If
        Dim Cabecera() As Byte = Encoding.ASCII.GetBytes("HTTP/1.1 " & Estado & vbCrLf & "Content-Length: " & Cuerpo.Length & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
        Flujo.Write(Cabecera, 0, Cabecera.Length)
        Flujo.Write(Cuerpo, 0, Cuerpo.Length)
    End Sub
End Module
