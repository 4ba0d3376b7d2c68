Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading

''' <summary>
''' Starts the program behind its date check: the steps Carga.REDIREC_STRUCTURE_FORMS runs after
''' f_control_date, called through the program's own code.
''' </summary>
Public Module Arranque

    Public ReadOnly Property Carpeta As String
        Get
            Return My.Application.Info.DirectoryPath
        End Get
    End Property

    Private Sub Paso(ByVal Nombre As String, ParamArray Args() As Object)
        GetType(ZenteDex.Carga).GetMethod(Nombre, BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Static).Invoke(Nothing, Args)
    End Sub

    Public Sub Arrancar(Optional ByVal Internet_is_on As Boolean = False)
        Try
            With Carga.P_CLAVE_ACCESO
                .ISProtected = False
                .ClaveiD = ""
            End With
            Carga.P_CLAVE_ACCESO = Carga.f_clave_de_contraseña()
        Catch
        End Try
        Try
            Paso("FrmOptions_config")
        Catch
        End Try
        With ZenteDex.My.Forms.FrmPrincipal
            .CONFIGURAR_FORM()
            Try
                .S_Deserializar_biblioteca_de_contactos()
            Catch
            End Try
        End With
        Try
            Paso("F_config_FrmShow")
        Catch
        End Try
        Try
            Paso("S_FrmPasswordPerfil")
        Catch
        End Try
        MTex.REDIREC_CONFIG_TEX()
        Paso("s_modo_release", Internet_is_on)
        ' FrmSplash's next steps: the main window, or the access key form when protected.
        If Not Carga.P_CLAVE_ACCESO.ISProtected Then
            Carga.s_show_forms()
        Else
            With ZenteDex.My.Forms.FrmClaveAcceso
                .WindowState = FormWindowState.Normal
                .StartPosition = FormStartPosition.CenterScreen
                .TopMost = True
                .Show()
            End With
        End If
    End Sub

    ''' <summary>
    ''' Encodes and decodes the text of the main window with a valid password, as the user does
    ''' with its two buttons, and returns the message page that the decode writes.
    ''' </summary>
    Public Function CodificarYDecodificar() As String
        With ZenteDex.My.Forms.FrmPrincipal
            .ToolStripTextBoxPassword.Text = "clave1"
            .ButtonCodificar.PerformClick()
            .ButtonDecodificar.PerformClick()
        End With
        Return File.ReadAllText(Path.Combine(Carpeta, "javascript", "document.html"))
    End Function

    ''' <summary>
    ''' Starts a local server (Programa with the Argumentos for a free port on 127.0.0.1), waits
    ''' until it listens and gives its port in Puerto.
    ''' </summary>
    Public Function IniciarServidor(ByVal Programa As String, ByVal Argumentos As Func(Of Integer, String), ByRef Puerto As Integer) As Process
        Dim Libre As New TcpListener(IPAddress.Loopback, 0)
        Libre.Start()
        Puerto = CType(Libre.LocalEndpoint, IPEndPoint).Port
        Libre.Stop()
        Dim Proceso = Process.Start(New ProcessStartInfo(Programa, Argumentos(Puerto)) With {.UseShellExecute = False})
        For Intento As Integer = 1 To 100
            Try
                Call New TcpClient("127.0.0.1", Puerto).Close()
                Exit For
            Catch ex As SocketException
                Thread.Sleep(100)
            End Try
        Next
        Return Proceso
    End Function

    ''' <summary>
    ''' Lets the program's timers and async completions run until Condicion holds.
    ''' </summary>
    Public Sub Esperar(ByVal Condicion As Func(Of Boolean), Optional ByVal Segundos As Integer = 20)
        Dim Limite = Now.AddSeconds(Segundos)
        Do Until Condicion() OrElse Now > Limite
            Application.DoEvents()
            Thread.Sleep(50)
        Loop
    End Sub

    ''' <summary>
    ''' Adds a contact as the user does, through FrmNewContact.
    ''' </summary>
    Public Sub AgregarContacto(ByVal Nombre As String, ByVal Correo As String)
        ZenteDex.My.Forms.FrmPrincipal.ToolStripButtonAgregarContacto.PerformClick()
        With ZenteDex.My.Forms.FrmNewContact
            .TextBoxName.Text = Nombre
            .TextBoxEmail.Text = Correo
            .ButtonSaveContact.PerformClick()
        End With
    End Sub

    ''' <summary>
    ''' Runs Accion and answers with Respuesta each modal box or dialog that it opens (MsgBox,
    ''' ShowDialog), as a user would click it; Eleccion first fills in what the user would choose.
    ''' Gives the titles of the windows answered, in order.
    ''' </summary>
    Public Function Responder(ByVal Respuesta As DialogResult, ByVal Accion As Action, Optional ByVal Eleccion As Action = Nothing) As List(Of String)
        Dim Abiertas As New ArrayList(Application.OpenForms)
        Dim Titulos As New List(Of String)
        Dim Reloj As New System.Windows.Forms.Timer With {.Interval = 100}
        AddHandler Reloj.Tick, Sub()
                                   For Each F As Form In Application.OpenForms
                                       If F.Modal AndAlso Not Abiertas.Contains(F) Then
                                           Eleccion?.Invoke()
                                           Abiertas.Add(F)
                                           Titulos.Add(F.Text)
                                           F.DialogResult = Respuesta
                                           Exit For
                                       End If
                                   Next
                               End Sub
        Reloj.Start()
        Try
            Accion()
        Finally
            Reloj.Dispose()
        End Try
        Return Titulos
    End Function

    Private ReadOnly Cola As New System.Collections.Concurrent.BlockingCollection(Of Action)
    Private HiloUI As Thread

    ''' <summary>
    ''' Runs a test body on the one STA thread that drives the program's forms (Mono's Windows
    ''' Forms serve one UI thread). The default forms (My.Forms) of the test before are disposed
    ''' first, so each test starts with fresh ones, as a new start would. Unless Conservar, the
    ''' settings files are put back as shipped first.
    ''' </summary>
    Public Sub EnHilo(ByVal Cuerpo As Action, Optional ByVal Conservar As Boolean = False)
        If Not Conservar Then
            ' The settings files as shipped, and no access key.
            For Each Archivo As String In Directory.GetFiles(Path.Combine(Carpeta, "defaults"))
                File.Copy(Archivo, Path.Combine(Carpeta, Path.GetFileName(Archivo)), True)
            Next
            File.Delete(Path.Combine(Carpeta, "xtc.bin"))
        End If
        If HiloUI Is Nothing Then
            HiloUI = New Thread(Sub()
                                    For Each Accion As Action In Cola.GetConsumingEnumerable()
                                        Accion()
                                    Next
                                End Sub) With {.IsBackground = True}
            HiloUI.SetApartmentState(ApartmentState.STA)
            HiloUI.Start()
        End If
        Dim Fallo As Exception = Nothing
        Dim Hecho As New ManualResetEvent(False)
        Cola.Add(Sub()
                     Try
                         For Each Campo As FieldInfo In GetType(ZenteDex.My.MyProject.MyForms).GetFields(BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
                             Dim Formulario = TryCast(Campo.GetValue(ZenteDex.My.MyProject.Forms), Form)
                             If Formulario IsNot Nothing Then
                                 Formulario.Dispose()
                                 Campo.SetValue(ZenteDex.My.MyProject.Forms, Nothing)
                             End If
                         Next
                         Cuerpo()
                     Catch ex As Exception
                         Fallo = ex
                     Finally
                         Hecho.Set()
                     End Try
                 End Sub)
        Hecho.WaitOne()
        If Fallo IsNot Nothing Then Throw New Exception(Fallo.ToString, Fallo)
    End Sub
End Module
